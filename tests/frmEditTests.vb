' Each test drives the window that Sub Main opens, as a user does. Paths that reach MsgBox wait
' for a click, so every Display here fills Color, Size, Font and Border.
Public Class frmEditTests
    Implements IDisposable

    Private ReadOnly form As New frmEdit()

    Public Sub New()
        ' The window is shown so that its controls are visible; Button.PerformClick raises Click
        ' only for a control that can be selected, so without Show the button clicks here would do
        ' nothing.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Controls.Find with searchAll True also looks inside the group boxes, and taking element 0
    ''' throws when no control has that name, so a renamed control fails the test at once. Returning
    ''' Object lets callers use Text, Checked or PerformClick late-bound without casting.
    ''' </summary>
    Private Function Find(ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Display(ByVal color As String, ByVal size As String, ByVal border As String)
        Find("txtName").Text = "Hello"
        Find("txtMessage").Text = "World"
        Find("txtColor").Text = color
        Find("txtSize").Text = size
        ' The generic sans-serif family name resolves on any machine, so the font assertion does
        ' not depend on which fonts are installed.
        Find("txtFont").Text = FontFamily.GenericSansSerif.Name
        Find("txtBorder").Text = border
        Find("btnDisplay").PerformClick()
    End Sub

    <Fact> Public Sub StartOpensTheWindowWithItsGroupsAndTooltips()
        Assert.Equal("You Choose - User Programming", form.Text)
        For Each group As String In {"Your Input", "Options", "Alignment", "Pre-Made Messages", "Background Color"}
            Assert.Contains(form.Controls.Cast(Of Control)(), Function(c) c.Text = group)
        Next
        Assert.Equal("Your Message", Find("lblType").Text)
        ' ToolTip1 is not public, so it is read by reflection as a non-public instance property
        ' and cast to ToolTip.
        Dim tips = CType(GetType(frmEdit).GetProperty("ToolTip1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), ToolTip)
        Assert.Equal("Sets the color of the message text", tips.GetToolTip(Find("Label3")))
    End Sub

    <Fact> Public Sub DisplayShowsTheMessageInTheChosenLook()
        Find("radProgrammer").Checked = True
        Display("Blue", "14", "Single")
        Dim message As Label = Find("lblMessage")
        Assert.Same(Find("btnDisplay"), form.AcceptButton)
        Assert.Equal("Hello World", message.Text)
        Assert.Equal(Color.Blue, message.ForeColor)
        Assert.Equal(FontFamily.GenericSansSerif.Name, message.Font.Name)
        Assert.Equal(14.0F, message.Font.Size)
        Assert.Equal(BorderStyle.FixedSingle, message.BorderStyle)
        Assert.Equal("Your Message", Find("lblType").Text)
    End Sub

    <Fact> Public Sub DisplayTurnsASizeOfZeroOrNoPositiveNumberIntoOne()
        ' The exact text "0" gets its own message. The box is rewritten to "1" and the preview is
        ' drawn at size 1.
        Display("Red", "0", "None")
        Assert.Equal("1", Find("txtSize").Text)
        Assert.Equal("Sorry, But you can not use 0 as a font size", Find("lblError").Text)
        Assert.Equal(1.0F, Find("lblMessage").Font.Size)
        ' "0.0" is zero in value but not the text "0", so it gets the general message, as do a
        ' negative number and text that is not a number.
        For Each size As String In {"0.0", "-5", "big"}
            Display("Red", size, "None")
            Assert.Equal("1", Find("txtSize").Text)
            Assert.Equal("Sorry, But the font size must be above 0", Find("lblError").Text)
        Next
    End Sub

    <Fact> Public Sub DisplayWritesAnUnknownBorderBackAsNoneAndKeepsTheBorder()
        ' The first call sets a Fixed3D border, so the second call shows whether an unknown border
        ' name replaces it or leaves it.
        Display("Red", "12", "3D")
        Display("Red", "12", "Dotted")
        Assert.Equal("None", Find("txtBorder").Text)
        Assert.Equal(BorderStyle.Fixed3D, Find("lblMessage").BorderStyle)
    End Sub

    <Fact> Public Sub ClearEmptiesTheFormAndKeepsItOpen()
        ' Size 0 fills lblError, so the loop below also checks that Clear empties the error label.
        Display("Red", "0", "3D")
        Find("radBlue").Checked = True
        Find("radLeft").Checked = True
        Find("radImage").Checked = True
        Find("chkVisibility").Checked = True
        Find("btnClear").PerformClick()
        ' As CancelButton, btnClear is also triggered by the Escape key.
        Assert.Same(Find("btnClear"), form.CancelButton)
        For Each name As String In {"txtName", "txtMessage", "txtColor", "txtSize", "txtFont", "txtBorder", "lblError", "lblMessage"}
            Assert.Equal("", Find(name).Text)
        Next
        For Each name As String In {"radBlue", "radLeft", "radImage", "chkVisibility"}
            Assert.False(Find(name).Checked, name)
        Next
        ' Clear checks radDefault again, which is why the background below returns to Transparent.
        Assert.True(Find("radDefault").Checked)
        Assert.Equal(Color.Transparent, Find("lblMessage").BackColor)
        Assert.Equal("Your Message", Find("lblType").Text)
        Assert.True(form.Visible)
    End Sub

    <Fact> Public Sub ExitClosesTheWindow()
        ' Clicking Exit disposes the form rather than only hiding it.
        Find("btnExit").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact> Public Sub BackgroundColorSetsThePreviewBackground()
        ' radDefault comes last, so it is checked after the other colors and must bring back the
        ' Transparent background.
        For Each pair In {("radRed", Color.Red), ("radBlue", Color.Blue), ("radBlack", Color.Black), ("radWhite", Color.White), ("radDefault", Color.Transparent)}
            Find(pair.Item1).Checked = True
            Assert.Equal(pair.Item2, Find("lblMessage").BackColor)
        Next
    End Sub

    <Fact> Public Sub AlignmentAlignsThePreviewText()
        ' Checking each radio button clears the one before it in the same group, so each assertion
        ' sees only the latest choice.
        For Each pair In {("radRight", ContentAlignment.MiddleRight), ("radLeft", ContentAlignment.MiddleLeft), ("radTop", ContentAlignment.TopCenter), ("radBottom", ContentAlignment.BottomCenter)}
            Find(pair.Item1).Checked = True
            Assert.Equal(pair.Item2, Find("lblMessage").TextAlign)
        Next
    End Sub

    <Fact> Public Sub PreMadeMessagesShowTheirLookAndLeavingOneUndoesIt()
        Dim message As Label = Find("lblMessage")
        Dim picture As PictureBox = Find("picAbyss")
        Find("radProgrammer").Checked = True
        ' Comparing two arrays checks text and type label in one assertion, element by element.
        Assert.Equal({"Sam Carter", "Programmer"}, {message.Text, Find("lblType").Text})
        Assert.Equal({Color.Silver, Color.Black}, {message.ForeColor, message.BackColor})
        Assert.Equal(BorderStyle.Fixed3D, message.BorderStyle)
        Find("radDate").Checked = True
        Assert.Equal("Creation Date", Find("lblType").Text)
        Assert.Equal({Color.Violet, Color.Teal}, {message.ForeColor, message.BackColor})
        Assert.Equal(BorderStyle.FixedSingle, message.BorderStyle)
        ' The image message hides the label and clears its text, and shows picAbyss with an image
        ' loaded.
        Find("radImage").Checked = True
        Assert.Equal("", message.Text)
        Assert.Equal("Niffty Image", Find("lblType").Text)
        Assert.True(picture.Visible)
        Assert.NotNull(picture.Image)
        Assert.False(message.Visible)
        ' Choosing another pre-made message has to undo the image mode and make the label visible
        ' again.
        Find("radProgrammer").Checked = True
        Assert.False(picture.Visible)
        Assert.True(message.Visible)
    End Sub

    <Fact> Public Sub VisibilityHidesAndShowsTheMessage()
        Find("radImage").Checked = True
        ' The visibility box hides the picture as well as the label, even while the image message
        ' is selected.
        Find("chkVisibility").Checked = True
        Assert.False(Find("picAbyss").Visible)
        Assert.False(Find("lblMessage").Visible)
        Find("chkVisibility").Checked = False
        Assert.True(Find("lblMessage").Visible)
    End Sub

    <Fact> Public Sub HelpShowsTheHelpTextInAFixedFont()
        ' Size 30 is set first, so the later 10-point assertion shows that Help replaces the font
        ' instead of keeping the user's size.
        Display("Red", "30", "None")
        Find("btnHelp").PerformClick()
        Assert.StartsWith("If your message is not showing", Find("lblMessage").Text)
        Assert.Equal(10.0F, Find("lblMessage").Font.Size)
        Assert.Equal("Help", Find("lblType").Text)
    End Sub
End Class
