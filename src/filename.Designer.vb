<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class filename
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(filename))
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtnum = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbospace = New System.Windows.Forms.ComboBox()
        Me.cbotype = New System.Windows.Forms.ComboBox()
        Me.txtall = New System.Windows.Forms.TextBox()
        Me.butnext = New System.Windows.Forms.Button()
        Me.butprev = New System.Windows.Forms.Button()
        Me.butclip = New System.Windows.Forms.Button()
        Me.butreset = New System.Windows.Forms.Button()
        Me.lblspace = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HELPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rtb1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtname
        '
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(14, 36)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(99, 26)
        Me.txtname.TabIndex = 0
        Me.txtname.Text = "item"
        Me.txtname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtnum
        '
        Me.txtnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnum.Location = New System.Drawing.Point(194, 36)
        Me.txtnum.Name = "txtnum"
        Me.txtnum.Size = New System.Drawing.Size(99, 26)
        Me.txtnum.TabIndex = 1
        Me.txtnum.Text = "0000"
        Me.txtnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(299, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "."
        '
        'cbospace
        '
        Me.cbospace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbospace.FormattingEnabled = True
        Me.cbospace.Location = New System.Drawing.Point(125, 38)
        Me.cbospace.Name = "cbospace"
        Me.cbospace.Size = New System.Drawing.Size(53, 28)
        Me.cbospace.TabIndex = 3
        Me.cbospace.Text = " "
        '
        'cbotype
        '
        Me.cbotype.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbotype.FormattingEnabled = True
        Me.cbotype.Location = New System.Drawing.Point(324, 36)
        Me.cbotype.Name = "cbotype"
        Me.cbotype.Size = New System.Drawing.Size(53, 28)
        Me.cbotype.TabIndex = 4
        Me.cbotype.Text = "jpg"
        '
        'txtall
        '
        Me.txtall.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtall.Location = New System.Drawing.Point(53, 91)
        Me.txtall.Name = "txtall"
        Me.txtall.Size = New System.Drawing.Size(324, 26)
        Me.txtall.TabIndex = 5
        Me.txtall.Text = "item 0000.jpg"
        Me.txtall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'butnext
        '
        Me.butnext.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butnext.Location = New System.Drawing.Point(36, 144)
        Me.butnext.Name = "butnext"
        Me.butnext.Size = New System.Drawing.Size(89, 34)
        Me.butnext.TabIndex = 6
        Me.butnext.Text = "Next"
        Me.butnext.UseVisualStyleBackColor = True
        '
        'butprev
        '
        Me.butprev.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butprev.Location = New System.Drawing.Point(141, 144)
        Me.butprev.Name = "butprev"
        Me.butprev.Size = New System.Drawing.Size(89, 34)
        Me.butprev.TabIndex = 7
        Me.butprev.Text = "Prev."
        Me.butprev.UseVisualStyleBackColor = True
        '
        'butclip
        '
        Me.butclip.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butclip.Location = New System.Drawing.Point(273, 144)
        Me.butclip.Name = "butclip"
        Me.butclip.Size = New System.Drawing.Size(119, 34)
        Me.butclip.TabIndex = 8
        Me.butclip.Text = "Clipboard"
        Me.butclip.UseVisualStyleBackColor = True
        '
        'butreset
        '
        Me.butreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butreset.Location = New System.Drawing.Point(217, 6)
        Me.butreset.Name = "butreset"
        Me.butreset.Size = New System.Drawing.Size(76, 24)
        Me.butreset.TabIndex = 9
        Me.butreset.Text = "reset 0"
        Me.butreset.UseVisualStyleBackColor = True
        '
        'lblspace
        '
        Me.lblspace.AutoSize = True
        Me.lblspace.ForeColor = System.Drawing.Color.Blue
        Me.lblspace.Location = New System.Drawing.Point(134, 15)
        Me.lblspace.Name = "lblspace"
        Me.lblspace.Size = New System.Drawing.Size(36, 13)
        Me.lblspace.TabIndex = 10
        Me.lblspace.Text = "space"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HELPToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(404, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HELPToolStripMenuItem
        '
        Me.HELPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpInformationToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HELPToolStripMenuItem.Name = "HELPToolStripMenuItem"
        Me.HELPToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.HELPToolStripMenuItem.Text = "HELP"
        '
        'HelpInformationToolStripMenuItem
        '
        Me.HelpInformationToolStripMenuItem.Name = "HelpInformationToolStripMenuItem"
        Me.HelpInformationToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.HelpInformationToolStripMenuItem.Text = "Help Information"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'rtb1
        '
        Me.rtb1.Location = New System.Drawing.Point(0, 91)
        Me.rtb1.Name = "rtb1"
        Me.rtb1.Size = New System.Drawing.Size(32, 24)
        Me.rtb1.TabIndex = 12
        Me.rtb1.Text = ""
        Me.rtb1.Visible = False
        '
        'filename
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 191)
        Me.Controls.Add(Me.rtb1)
        Me.Controls.Add(Me.lblspace)
        Me.Controls.Add(Me.butreset)
        Me.Controls.Add(Me.butclip)
        Me.Controls.Add(Me.butprev)
        Me.Controls.Add(Me.butnext)
        Me.Controls.Add(Me.txtall)
        Me.Controls.Add(Me.cbotype)
        Me.Controls.Add(Me.cbospace)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtnum)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "filename"
        Me.Text = "cysarex FIle Name Titler"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtname As TextBox
    Friend WithEvents txtnum As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cbospace As ComboBox
    Friend WithEvents cbotype As ComboBox
    Friend WithEvents txtall As TextBox
    Friend WithEvents butnext As Button
    Friend WithEvents butprev As Button
    Friend WithEvents butclip As Button
    Friend WithEvents butreset As Button
    Friend WithEvents lblspace As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents HELPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpInformationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents rtb1 As RichTextBox
End Class
