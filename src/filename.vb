''' <summary>
''' Builds sequential file names of the form name, separator, four-digit number, dot and extension,
''' and puts each one on the clipboard for pasting. Loading the form fills the extension and
''' separator boxes. Next and Previous read the number with Val, step it, pad it through get4, then
''' getname rebuilds txtall before clipboard copies it, so the copy always matches the shown name.
''' The help menu enlarges the form to show the help text, and a key press hides it and restores the
''' main size through formsize.
''' </summary>
Public Class filename

    Private Sub filename_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        loadcombos()

    End Sub

    Public Sub loadcombos()

        ' Clearing first means a repeat call doesn't duplicate entries; setting Text only picks a
        ' default, and the user may still type any extension.
        cbotype.Items.Clear()
        cbotype.Items.Add("jpg")
        cbotype.Items.Add("bmp")
        cbotype.Items.Add("png")
        cbotype.Items.Add("gif")
        cbotype.Items.Add("cpt")
        cbotype.Items.Add("txt")
        cbotype.Items.Add("doc")
        cbotype.Items.Add("rtf")
        cbotype.Items.Add("docx")
        cbotype.Items.Add("xls")
        cbotype.Items.Add("xlsx")
        cbotype.Items.Add("ppt")
        cbotype.Items.Add("pptx")
        cbotype.Items.Add("pdf")
        cbotype.Items.Add("epub")
        cbotype.Text = "jpg"

        cbospace.Items.Clear()
        cbospace.Items.Add(" ")
        cbospace.Items.Add("-")
        cbospace.Items.Add("_")
        ' The empty entry joins name and number directly, e.g. "item0001.jpg".
        cbospace.Items.Add("")
        cbospace.Text = " "

    End Sub

    Public Sub getname()

        ' For example "item", "-", "0007" and "png" give "item-0007.png"; the dot is always added,
        ' so the result is never empty.
        txtall.Text = txtname.Text & cbospace.Text & txtnum.Text & "." & cbotype.Text

    End Sub

    Private Sub butreset_Click(sender As Object, e As EventArgs) Handles butreset.Click

        txtnum.Text = "0000"

    End Sub

    Private Sub butnext_Click(sender As Object, e As EventArgs) Handles butnext.Click

        Dim counter As Integer

        ' Val returns 0 for text with no leading digits, so "abc" steps to 1 and shows "0001".
        counter = Val(txtnum.Text)
        counter = counter + 1

        get4(counter)

        getname()

        clipboard()

    End Sub

    Public Sub get4(ByVal x As Object)

        Dim digits, padded As String
        Dim z As Integer

        ' Str puts a leading space before non-negative numbers, e.g. Str(7) gives " 7" with length
        ' 2; stripping it leaves "7" with z = 1.
        digits = Str(x)
        z = Len(digits)

        If z > 1 Then

            If Mid(digits, 1, 1) = " " Then
                digits = Mid(digits, 2, z - 1)
                z = z - 1
            End If

        End If

        ' Pads to four digits: "7" becomes "0007" and "42" becomes "0042", while 12345 stays
        ' "12345" unchanged.
        If z = 1 Then
            padded = "000" & digits
        ElseIf z = 2 Then
            padded = "00" & digits
        ElseIf z = 3 Then
            padded = "0" & digits
        Else
            padded = digits
        End If

        txtnum.Text = padded

    End Sub

    Public Sub clipboard()

        ' txtall always holds at least the dot, so SetText is never given an empty string.
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtall.Text)

    End Sub

    Private Sub butclip_Click(sender As Object, e As EventArgs) Handles butclip.Click

        getname()

        clipboard()

    End Sub

    Private Sub butprev_Click(sender As Object, e As EventArgs) Handles butprev.Click

        Dim counter As Integer

        counter = Val(txtnum.Text)
        counter = counter - 1
        ' Clamping makes Previous at "0000" stay at "0000", yet it still rebuilds and copies the
        ' name.
        If counter < 0 Then
            counter = 0
        End If

        get4(counter)

        getname()

        clipboard()

    End Sub

    Private Sub cbospace_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbospace.SelectedIndexChanged

        ' A typed custom separator falls through to the blank label, and this only runs when a
        ' list item is selected.
        If cbospace.Text = " " Then
            lblspace.Text = "space"
        ElseIf cbospace.Text = "" Then
            lblspace.Text = "nothing"
        ElseIf cbospace.Text = "-" Then
            lblspace.Text = "dash"
        ElseIf cbospace.Text = "_" Then
            lblspace.Text = "underline"
        Else
            lblspace.Text = ""
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.Visible = True

    End Sub

    Private Sub HelpInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpInformationToolStripMenuItem.Click

        ' The help box sits at the form's top edge and takes the form's new height.
        rtb1.Left = 20
        rtb1.Top = 0
        loadrtb()

        Me.Height = 420
        Me.Width = 540

        rtb1.Width = 500
        rtb1.Height = Me.Height
        rtb1.Visible = True
        rtb1.Focus()

    End Sub

    Public Sub loadrtb()

        Dim rtf As String

        ' The outer brace opened here is closed by the last string in this method, so the braces
        ' must stay balanced when text is edited.
        rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1033{\fonttbl{\f0\fnil\fcharset0 Times New Roman;}}" & vbCrLf
        rtf = rtf & "{\colortbl ;\red0\green0\blue0;}" & vbCrLf
        rtf = rtf & "\viewkind4\uc1\pard\li225\ri225\cf1\b\f0\fs34 Help\cf0\b0\par" & vbCrLf
        rtf = rtf & "\cf1\fs28  * Description: This software can help with file titles, using the computer clipboard to name and number a series of files - one at a time\par" & vbCrLf
        rtf = rtf & " * Usage: First set up the name and the starting number such as 'New Years' writing over 'item', and '0000' and press 'clipboard' " & _
            "to load the starting point and to put it on the computer clipboard. Then 'Next' and 'Previous' will advance to the next or previous number item and also put it on the clipboard. Paste it where you need " & _
            "it using 'ctrl + v'.\par" & vbCrLf
        rtf = rtf & " * Options - note drop down boxes that can allow you to change the file type from '.jpg' to a number of others. Or just write " & _
            "in the file ending you wish. Also, the space between the name and number is also a drop down box choice or write in option.\par " & _
            "\par" & vbCrLf
        rtf = rtf & " * Press any key to return to the main program}"
        rtb1.Rtf = rtf

    End Sub

    Private Sub rtb1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles rtb1.KeyPress

        rtb1.Visible = False

        formsize()

    End Sub

    Private Sub filename_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress

        rtb1.Visible = False

        formsize()

    End Sub

    Public Sub formsize()

        ' This 420 by 230 size is the main layout restored after help and after a drag-resize.
        Me.Height = 230
        Me.Width = 420

    End Sub

    Private Sub filename_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        ' A drag-resize snaps back to the fixed main size. ResizeEnd also ends a move, so this
        ' waits while the help is shown, and the key that hides it brings the main size back.
        If Not rtb1.Visible Then
            formsize()
        End If
    End Sub
End Class
