' Drives the real main window, shown as the program shows it, through its own controls.
Public Class FilenameTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the test class for each test, so every test starts with a
    ''' fresh main window at its defaults and closes it in Dispose.
    ''' </summary>
    Private ReadOnly form As New filename()

    Public Sub New()
        ' Shown before any test runs, so Visible, Size and ResizeEnd act as they do on screen.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    ' Raises a control's event the way Windows Forms does, through its protected On... method.
    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        ' Looks up the non-public instance method that takes exactly the runtime type of e. If no
        ' method matches, GetMethod returns Nothing and the Invoke call fails.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    <Fact>
    Public Sub StartShowsTheDefaults()
        ' The built program is started under mono. It passes only if it is still running after
        ' five seconds, meaning its start did not end early. It is then killed.
        Using program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApp1.exe") & """")
            Assert.False(program.WaitForExit(5000), "the program's own start ended")
            program.Kill()
        End Using
        Assert.Equal("cysarex FIle Name Titler", form.Text)
        Assert.NotNull(form.Icon)
        ' The default name is built from the parts: "item" & " " & "0000" & "." & "jpg" gives
        ' "item 0000.jpg".
        Assert.Equal({"item", " ", "space", "0000", "jpg", "item 0000.jpg"},
                     {form.txtname.Text, form.cbospace.Text, form.lblspace.Text, form.txtnum.Text, form.cbotype.Text, form.txtall.Text})
        Assert.Equal({"jpg", "bmp", "png", "gif", "cpt", "txt", "doc", "rtf", "docx", "xls", "xlsx", "ppt", "pptx", "pdf", "epub"},
                     form.cbotype.Items.Cast(Of String)())
        ' The empty last entry is the separator choice that joins name and number directly.
        Assert.Equal({" ", "-", "_", ""}, form.cbospace.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ClipboardBuildsTheNameAndCopiesIt()
        form.txtname.Text = "New Years"
        form.cbospace.Text = "-"
        form.txtnum.Text = "0042"
        form.cbotype.Text = "png"
        form.butclip.PerformClick()
        ' "New Years" & "-" & "0042" & "." & "png" gives the expected name.
        Assert.Equal("New Years-0042.png", form.txtall.Text)
        Assert.Equal("New Years-0042.png", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub NextCountsUpPaddedToFourDigits()
        form.txtnum.Text = "0009"
        form.butnext.PerformClick()
        Assert.Equal("0010", form.txtnum.Text)
        Assert.Equal("item 0010.jpg", Clipboard.GetText())
        form.txtnum.Text = "9999"
        form.butnext.PerformClick()
        ' 9999 + 1 gives 10000, so four-digit padding widens the number rather than cutting it.
        Assert.Equal("item 10000.jpg", Clipboard.GetText())
        form.txtnum.Text = ""
        form.butnext.PerformClick()
        ' An empty counter is treated as zero, so Next gives 0001.
        Assert.Equal("item 0001.jpg", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub PrevCountsDownAndStopsAtZero()
        form.txtnum.Text = "0042"
        form.butprev.PerformClick()
        Assert.Equal("item 0041.jpg", Clipboard.GetText())
        form.txtnum.Text = "0000"
        ' Prev at zero leaves the counter at 0000 but still copies the name.
        form.butprev.PerformClick()
        Assert.Equal("0000", form.txtnum.Text)
        Assert.Equal("item 0000.jpg", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ResetZeroesOnlyTheCounter()
        form.txtnum.Text = "0004"
        form.butnext.PerformClick()
        form.butreset.PerformClick()
        Assert.Equal("0000", form.txtnum.Text)
        ' Reset touches only txtnum, so the name built by the earlier Next (0004 + 1) stays.
        Assert.Equal("item 0005.jpg", form.txtall.Text)
        Assert.Equal("item 0005.jpg", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub SeparatorLabelNamesTheChoice()
        Dim names As New List(Of String)
        ' Index 0 comes last because the box already starts at 0, so setting it first would not
        ' change the selection.
        For Each i In {1, 2, 3, 0}
            form.cbospace.SelectedIndex = i
            names.Add(form.lblspace.Text)
        Next
        Assert.Equal({"dash", "underline", "nothing", "space"}, names)
    End Sub

    <Fact>
    Public Sub HelpGrowsTheWindowAndAKeyHidesIt()
        form.HelpInformationToolStripMenuItem.PerformClick()
        Assert.True(form.rtb1.Visible)
        Assert.Contains("Press any key to return", form.rtb1.Text)
        Assert.Equal(New Drawing.Size(540, 420), form.Size)
        Raise(form, "OnResizeEnd", EventArgs.Empty)
        ' While help is showing, ResizeEnd keeps the larger 540x420 size.
        Assert.Equal(New Drawing.Size(540, 420), form.Size)
        Raise(form.rtb1, "OnKeyPress", New KeyPressEventArgs("a"c))
        Assert.False(form.rtb1.Visible)
        Assert.Equal(New Drawing.Size(420, 230), form.Size)
    End Sub

    <Fact>
    Public Sub AboutOpensClosesAndOpensAgain()
        ' Running twice checks that a closed about window can be opened again. Single also
        ' requires that exactly one is open.
        For Each time In {1, 2}
            form.AboutToolStripMenuItem.PerformClick()
            Dim box = Application.OpenForms.OfType(Of AboutBox1)().Single()
            Assert.True(box.Visible)
            Assert.Equal("WindowsApp1", box.lblproduct.Text)
            Assert.Equal("Version 1.0.0.0", box.lblversion.Text)
            box.butok.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of AboutBox1)())
        Next
    End Sub

    <Fact>
    Public Sub ResizeEndSnapsBack()
        form.Size = New Drawing.Size(600, 400)
        Raise(form, "OnResizeEnd", EventArgs.Empty)
        ' Any size snaps back to 420x230 when resizing ends.
        Assert.Equal(New Drawing.Size(420, 230), form.Size)
    End Sub

End Class
