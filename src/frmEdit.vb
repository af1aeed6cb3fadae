''' <summary>
''' A single form that builds a styled message label from text boxes, radio buttons and a check box.
''' The Display button checks and repairs the typed options, then sets the label's text, fore color
''' and font from them. The radio handlers change the label's back color and alignment at once, and
''' three radios swap in fixed content or a picture. The message label, the caption label and the
''' picture box are shared by all handlers, so whichever handler ran last decides what is shown.
''' Clear resets every input and relies on the handlers that fire while it unchecks radios.
''' </summary>
Public Class frmEdit

    ''' <summary>
    ''' STAThread is required by Windows Forms; Run shows the form and blocks until it is closed.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmEdit())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Runs on every keystroke and keeps the focus in the name box.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        txtName.Focus()
    End Sub

    ''' <summary>
    ''' Applies the border first, then repairs the size and border texts, then warns about empty
    ''' fields without stopping, so the label is still built. A border text that is not one of the
    ''' three keywords leaves the label's border unchanged on this click; it is rewritten to "None"
    ''' and only takes effect on the next click.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        If txtBorder.Text = "3D" Then
            lblMessage.BorderStyle = BorderStyle.Fixed3D
        End If
        If txtBorder.Text = "Single" Then
            lblMessage.BorderStyle = BorderStyle.FixedSingle
        End If
        If txtBorder.Text = "None" Then
            lblMessage.BorderStyle = BorderStyle.None
        End If

        ' The exact text "0" is caught here, and any other size that is no positive number further
        ' down. Each is replaced so the Font constructor below gets a positive size.
        If txtSize.Text = "0" Then
            txtSize.Text = "1"
            lblError.Text = "Sorry, But you can not use 0 as a font size"
        End If

        If txtBorder.Text <> "" And txtBorder.Text <> "3D" And txtBorder.Text <> "Single" And txtBorder.Text <> "None" Then
            txtBorder.Text = "None"
        End If

        If txtColor.Text = "" Then
            MsgBox("Please define a color", , "Oops")
        End If
        ' An empty size, or one that is no positive number, is replaced with "1" before CSng runs.
        If txtSize.Text = "" Then
            txtSize.Text = "1"
            MsgBox("Please define a font size", , "Oops")
        ElseIf Not IsNumeric(txtSize.Text) OrElse CSng(txtSize.Text) <= 0 Then
            txtSize.Text = "1"
            lblError.Text = "Sorry, But the font size must be above 0"
        End If
        If txtFont.Text = "" Then
            MsgBox("Please define a font type", , "Oops")
        End If
        If txtBorder.Text = "" Then

            MsgBox("Please define a border style", , "Oops")
        End If

        ' By this point the size text is a positive number, so CSng and the Font constructor get a
        ' usable size.
        With lblMessage
            .Text = txtName.Text & " " & txtMessage.Text
            .ForeColor = System.Drawing.Color.FromName(txtColor.Text)
            .Font = New System.Drawing.Font(txtFont.Text, CSng(txtSize.Text))
        End With

        lblType.Text = "Your Message"

    End Sub

    ''' <summary>
    ''' Unchecking a radio also fires its handler, so if radRed was checked, its handler sets a red
    ''' back color during this reset. radDefault is checked after the color radios, so its handler
    ''' leaves the back color transparent. Unchecking radProgrammer, radDate or radImage also clears
    ''' the label text or shows the label again in place of the picture.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        lblType.Text = "Your Message"
        lblError.Text = ""
        With lblMessage
            .BackColor = System.Drawing.Color.Transparent
            .Text = ""
            .BorderStyle = BorderStyle.None
        End With
        With txtName
            .Clear()
            .Focus()
        End With
        txtMessage.Clear()
        txtColor.Clear()
        txtSize.Clear()
        txtFont.Clear()
        txtBorder.Clear()
        radRed.Checked = False
        radBlue.Checked = False
        radBlack.Checked = False
        radWhite.Checked = False
        radDefault.Checked = True
        radRight.Checked = False
        radLeft.Checked = False
        radTop.Checked = False
        radBottom.Checked = False
        radProgrammer.Checked = False
        radDate.Checked = False
        radImage.Checked = False
        chkVisibility.Checked = False
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking and does not test Checked, so it sets red either way;
    ''' the other color radios behave the same.
    ''' </summary>
    Private Sub radRed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radRed.CheckedChanged
        lblMessage.BackColor = System.Drawing.Color.Red
    End Sub

    Private Sub radBlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBlue.CheckedChanged
        lblMessage.BackColor = System.Drawing.Color.Blue
    End Sub

    Private Sub radBlack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBlack.CheckedChanged
        lblMessage.BackColor = System.Drawing.Color.Black
    End Sub

    Private Sub radWhite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radWhite.CheckedChanged
        lblMessage.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub radDefault_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDefault.CheckedChanged
        lblMessage.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Like the color radios, the alignment handlers ignore the Checked state and assign the same
    ''' alignment in both directions.
    ''' </summary>
    Private Sub radRight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radRight.CheckedChanged
        lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

    Private Sub radLeft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radLeft.CheckedChanged
        lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

    Private Sub radTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTop.CheckedChanged
        lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
    End Sub

    Private Sub radBottom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBottom.CheckedChanged
        lblMessage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    End Sub

    ''' <summary>
    ''' Checking fills the label with fixed text and styling. Unchecking clears only the text and
    ''' fore color, so the back color, border and alignment stay.
    ''' </summary>
    Private Sub radProgrammer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radProgrammer.CheckedChanged
        If radProgrammer.Checked = True Then
            With lblMessage
                .Text = "Sam Carter"
                .BackColor = System.Drawing.Color.Black
                .ForeColor = System.Drawing.Color.Silver
                .BorderStyle = BorderStyle.Fixed3D
                .TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            End With
            lblType.Text = "Programmer"
        End If
        If radProgrammer.Checked = False Then
            With lblMessage
                .Text = ""
                ' Nothing on the Color structure is its empty value, which makes the label take
                ' its parent's fore color again.
                .ForeColor = Nothing
            End With
        End If

    End Sub

    Private Sub radDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDate.CheckedChanged
        If radDate.Checked = True Then
            With lblMessage
                .Text = "Feburary, 16, 2006"
                .BackColor = System.Drawing.Color.Teal
                .ForeColor = System.Drawing.Color.Violet
                .BorderStyle = BorderStyle.FixedSingle
                .TextAlign = System.Drawing.ContentAlignment.BottomRight
            End With
            lblType.Text = "Creation Date"
        End If
        ' Unchecking clears only the text; the colors and border set above stay until another
        ' handler changes them.
        If radDate.Checked = False Then
            lblMessage.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The picture and the message label are shown one at a time.
    ''' </summary>
    Private Sub radImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radImage.CheckedChanged
        If radImage.Checked = False Then
            picAbyss.Visible = False
            lblMessage.Visible = True
        End If
        If radImage.Checked = True Then
            picAbyss.Visible = True
            lblMessage.Visible = False
            lblType.Text = "Niffty Image"
        End If
    End Sub

    ''' <summary>
    ''' Checking hides both the label and the picture. Unchecking shows only the label, so the
    ''' picture stays hidden even when radImage is still checked.
    ''' </summary>
    Private Sub chkVisibility_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVisibility.CheckedChanged
        If chkVisibility.Checked = False Then
            lblMessage.Visible = True
        End If
        If chkVisibility.Checked = True Then
            lblMessage.Visible = False
            picAbyss.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Replaces the label's font as well as its text, so a later Display click builds the font
    ''' again from the text boxes.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        With lblMessage
            .Text = "If your message is not showing, then it is probably that you have entered incorrect text in the options box. Simply click the clear button and try again."
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 10)
            .TextAlign = System.Drawing.ContentAlignment.TopLeft
            .BackColor = System.Drawing.Color.Transparent
            .ForeColor = System.Drawing.Color.Black
            .BorderStyle = BorderStyle.Fixed3D
        End With
        lblType.Text = "Help"
    End Sub
End Class
