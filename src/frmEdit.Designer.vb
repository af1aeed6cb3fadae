Partial Class frmEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents txtColor As System.Windows.Forms.TextBox
    Friend WithEvents txtSize As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFont As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBorder As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radRight As System.Windows.Forms.RadioButton
    Friend WithEvents radLeft As System.Windows.Forms.RadioButton
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents chkVisibility As System.Windows.Forms.CheckBox
    Friend WithEvents picAbyss As System.Windows.Forms.PictureBox
    Friend WithEvents radDefault As System.Windows.Forms.RadioButton
    Friend WithEvents radTop As System.Windows.Forms.RadioButton
    Friend WithEvents radBottom As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents radProgrammer As System.Windows.Forms.RadioButton
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents radDate As System.Windows.Forms.RadioButton
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents radImage As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents radRed As System.Windows.Forms.RadioButton
    Friend WithEvents radBlue As System.Windows.Forms.RadioButton
    Friend WithEvents radBlack As System.Windows.Forms.RadioButton
    Friend WithEvents radWhite As System.Windows.Forms.RadioButton
    Friend WithEvents lblMessage As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEdit))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtBorder = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtFont = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSize = New System.Windows.Forms.TextBox
        Me.txtColor = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.radBottom = New System.Windows.Forms.RadioButton
        Me.radTop = New System.Windows.Forms.RadioButton
        Me.radLeft = New System.Windows.Forms.RadioButton
        Me.radRight = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.radImage = New System.Windows.Forms.RadioButton
        Me.radDate = New System.Windows.Forms.RadioButton
        Me.radProgrammer = New System.Windows.Forms.RadioButton
        Me.chkVisibility = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.radDefault = New System.Windows.Forms.RadioButton
        Me.radWhite = New System.Windows.Forms.RadioButton
        Me.radBlack = New System.Windows.Forms.RadioButton
        Me.radBlue = New System.Windows.Forms.RadioButton
        Me.radRed = New System.Windows.Forms.RadioButton
        Me.lblMessage = New System.Windows.Forms.Label
        Me.lblType = New System.Windows.Forms.Label
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.picAbyss = New System.Windows.Forms.PictureBox
        Me.lblError = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnHelp = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMessage)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Your Input"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(64, 40)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(344, 20)
        Me.txtMessage.TabIndex = 3
        Me.txtMessage.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Message"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Optional Input")
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(64, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(344, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "Optional Input")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBorder)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtFont)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtSize)
        Me.GroupBox2.Controls.Add(Me.txtColor)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(32, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 120)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Options"
        '
        'txtBorder
        '
        Me.txtBorder.Location = New System.Drawing.Point(48, 88)
        Me.txtBorder.Name = "txtBorder"
        Me.txtBorder.TabIndex = 7
        Me.txtBorder.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Border"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label6, "Sets the border style for the message (3D, Single, or None)")
        '
        'txtFont
        '
        Me.txtFont.Location = New System.Drawing.Point(48, 64)
        Me.txtFont.Name = "txtFont"
        Me.txtFont.TabIndex = 5
        Me.txtFont.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Font"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label5, "Sets the font of the message text")
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Size"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label4, "Sets the size of the message text")
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(48, 40)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.TabIndex = 2
        Me.txtSize.Text = ""
        '
        'txtColor
        '
        Me.txtColor.Location = New System.Drawing.Point(48, 16)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.TabIndex = 1
        Me.txtColor.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 23)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Color"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label3, "Sets the color of the message text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.radBottom)
        Me.GroupBox3.Controls.Add(Me.radTop)
        Me.GroupBox3.Controls.Add(Me.radLeft)
        Me.GroupBox3.Controls.Add(Me.radRight)
        Me.GroupBox3.Location = New System.Drawing.Point(200, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 120)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Alignment"
        '
        'radBottom
        '
        Me.radBottom.Location = New System.Drawing.Point(8, 88)
        Me.radBottom.Name = "radBottom"
        Me.radBottom.TabIndex = 3
        Me.radBottom.Text = "Bottom"
        Me.ToolTip1.SetToolTip(Me.radBottom, "Aligns the message text to the bottom")
        '
        'radTop
        '
        Me.radTop.Location = New System.Drawing.Point(8, 64)
        Me.radTop.Name = "radTop"
        Me.radTop.TabIndex = 2
        Me.radTop.Text = "Top"
        Me.ToolTip1.SetToolTip(Me.radTop, "Aligns the message text to the top")
        '
        'radLeft
        '
        Me.radLeft.Location = New System.Drawing.Point(8, 40)
        Me.radLeft.Name = "radLeft"
        Me.radLeft.TabIndex = 1
        Me.radLeft.Text = "Left"
        Me.ToolTip1.SetToolTip(Me.radLeft, "Aligns the message text to the left")
        '
        'radRight
        '
        Me.radRight.Location = New System.Drawing.Point(8, 16)
        Me.radRight.Name = "radRight"
        Me.radRight.TabIndex = 0
        Me.radRight.Text = "Right"
        Me.ToolTip1.SetToolTip(Me.radRight, "Aligns the message text to the right")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.radImage)
        Me.GroupBox4.Controls.Add(Me.radDate)
        Me.GroupBox4.Controls.Add(Me.radProgrammer)
        Me.GroupBox4.Location = New System.Drawing.Point(328, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 96)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pre-Made Messages"
        '
        'radImage
        '
        Me.radImage.Location = New System.Drawing.Point(8, 64)
        Me.radImage.Name = "radImage"
        Me.radImage.TabIndex = 2
        Me.radImage.Text = "Image"
        Me.ToolTip1.SetToolTip(Me.radImage, "Displays a niffty image")
        '
        'radDate
        '
        Me.radDate.Location = New System.Drawing.Point(8, 40)
        Me.radDate.Name = "radDate"
        Me.radDate.TabIndex = 1
        Me.radDate.Text = "Date of Creation"
        Me.ToolTip1.SetToolTip(Me.radDate, "Displays this program's creation date")
        '
        'radProgrammer
        '
        Me.radProgrammer.Location = New System.Drawing.Point(8, 16)
        Me.radProgrammer.Name = "radProgrammer"
        Me.radProgrammer.TabIndex = 0
        Me.radProgrammer.Text = "Programmer"
        Me.ToolTip1.SetToolTip(Me.radProgrammer, "Displays this program's programmer")
        '
        'chkVisibility
        '
        Me.chkVisibility.Location = New System.Drawing.Point(336, 184)
        Me.chkVisibility.Name = "chkVisibility"
        Me.chkVisibility.Size = New System.Drawing.Size(112, 24)
        Me.chkVisibility.TabIndex = 9
        Me.chkVisibility.Text = "Visibility - On/Off"
        Me.ToolTip1.SetToolTip(Me.chkVisibility, "When checked, this hides the message")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.radDefault)
        Me.GroupBox5.Controls.Add(Me.radWhite)
        Me.GroupBox5.Controls.Add(Me.radBlack)
        Me.GroupBox5.Controls.Add(Me.radBlue)
        Me.GroupBox5.Controls.Add(Me.radRed)
        Me.GroupBox5.Location = New System.Drawing.Point(32, 216)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 144)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Background Color"
        '
        'radDefault
        '
        Me.radDefault.Location = New System.Drawing.Point(8, 112)
        Me.radDefault.Name = "radDefault"
        Me.radDefault.TabIndex = 4
        Me.radDefault.Text = "Default"
        Me.ToolTip1.SetToolTip(Me.radDefault, "Restores the message background color")
        '
        'radWhite
        '
        Me.radWhite.Location = New System.Drawing.Point(8, 88)
        Me.radWhite.Name = "radWhite"
        Me.radWhite.TabIndex = 3
        Me.radWhite.Text = "White"
        Me.ToolTip1.SetToolTip(Me.radWhite, "Makes the message background color white")
        '
        'radBlack
        '
        Me.radBlack.Location = New System.Drawing.Point(8, 64)
        Me.radBlack.Name = "radBlack"
        Me.radBlack.TabIndex = 2
        Me.radBlack.Text = "Black"
        Me.ToolTip1.SetToolTip(Me.radBlack, "Makes the message background color black")
        '
        'radBlue
        '
        Me.radBlue.Location = New System.Drawing.Point(8, 40)
        Me.radBlue.Name = "radBlue"
        Me.radBlue.TabIndex = 1
        Me.radBlue.Text = "Blue"
        Me.ToolTip1.SetToolTip(Me.radBlue, "Makes the message background color blue")
        '
        'radRed
        '
        Me.radRed.Location = New System.Drawing.Point(8, 16)
        Me.radRed.Name = "radRed"
        Me.radRed.TabIndex = 0
        Me.radRed.Text = "Red"
        Me.ToolTip1.SetToolTip(Me.radRed, "Makes the message background color red")
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(184, 240)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(192, 96)
        Me.lblMessage.TabIndex = 12
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(184, 216)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(192, 23)
        Me.lblType.TabIndex = 13
        Me.lblType.Text = "Your Message"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(392, 224)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.TabIndex = 14
        Me.btnDisplay.Text = "&Display"
        Me.ToolTip1.SetToolTip(Me.btnDisplay, "Displays the message")
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(392, 256)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 15
        Me.btnClear.Text = "&Clear"
        Me.ToolTip1.SetToolTip(Me.btnClear, "Clears the form")
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(392, 320)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.TabIndex = 16
        Me.btnExit.Text = "E&xit"
        '
        'picAbyss
        '
        Me.picAbyss.Image = CType(resources.GetObject("picAbyss.Image"), System.Drawing.Image)
        Me.picAbyss.Location = New System.Drawing.Point(232, 240)
        Me.picAbyss.Name = "picAbyss"
        Me.picAbyss.Size = New System.Drawing.Size(104, 88)
        Me.picAbyss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAbyss.TabIndex = 17
        Me.picAbyss.TabStop = False
        Me.picAbyss.Visible = False
        '
        'lblError
        '
        Me.lblError.Location = New System.Drawing.Point(168, 344)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(216, 23)
        Me.lblError.TabIndex = 18
        Me.lblError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(392, 288)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.TabIndex = 19
        Me.btnHelp.Text = "&Help"
        '
        'frmEdit
        '
        Me.AcceptButton = Me.btnDisplay
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClear
        Me.ClientSize = New System.Drawing.Size(488, 366)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.picAbyss)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.chkVisibility)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.HelpButton = True
        Me.Name = "frmEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "You Choose - User Programming"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
