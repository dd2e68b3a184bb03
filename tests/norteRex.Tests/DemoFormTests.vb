''' <summary>The demo program's window, shown under Xvfb and driven through its own controls.</summary>
Public Class DemoFormTests
    Implements IDisposable
    ''' <summary>
    ''' Message-box text the demo shows when the feature list cannot be opened; two tests expect it.
    ''' </summary>
    Private Const ReadMeMissing As String = "Die Datei ReadMe.htm konnte nicht gefunden werden!"
    ''' <summary>
    ''' xUnit creates the form afresh for every test, so each starts from the designer state and
    ''' Dispose tears it down.
    ''' </summary>
    Private ReadOnly Demo As New WindowsApplication1.frmDemo
    Private ReadOnly Button As renvefenButton

    Public Sub New()
        Demo.Show()
        Button = Find(Of renvefenButton)("MyButton")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Demo.Dispose()
    End Sub

    Private Function Find(Of T As Control)(Name As String) As T
        ' Searches all nested controls and takes the first match; an unknown name throws because
        ' the result array is empty.
        Return CType(Demo.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>The colour on screen at (X, Y) of c, once pending paints are done.</summary>
    Private Function ScreenPixel(c As Control, X As Integer, Y As Integer) As Color
        ' About 200 ms of message pumping lets queued paints reach the screen before the pixel is
        ' copied.
        For i = 1 To 10
            Application.DoEvents()
            Thread.Sleep(20)
        Next
        Using b As New Bitmap(1, 1), g = Graphics.FromImage(b)
            ' The control-relative point is converted to screen coordinates and a 1 by 1 area is
            ' copied, so only that pixel is read.
            g.CopyFromScreen(c.PointToScreen(New Point(X, Y)), Point.Empty, b.Size)
            Return b.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>Runs Act; closes the message box it shows as a user clicks OK and returns the box's text.</summary>
    Private Function Answer(Act As Action) As String
        Dim Text As String = Nothing, Done As Boolean
        ' Act runs on the test thread and blocks while a modal box is open, so the box has to be
        ' found and closed from this second thread.
        Dim Closer As New Thread(Sub()
                                     Do Until Done
                                         Thread.Sleep(50)
                                         Try
                                             For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                                 ' Mono's message box keeps its text in msgbox_text.
                                                 Dim Field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                 ' Forms without the field, such as the demo form,
                                                 ' are skipped, and so is a box no longer visible.
                                                 If Field Is Nothing OrElse Not f.Visible Then Continue For
                                                 Text = CStr(Field.GetValue(f))
                                                 ' Close is marshalled through Invoke to the thread
                                                 ' that owns the box.
                                                 f.Invoke(New MethodInvoker(AddressOf f.Close))
                                             Next
                                         Catch ex As Exception
                                             ' The list changed while it was read: try again.
                                         End Try
                                     Loop
                                 End Sub) With {.IsBackground = True}
        Closer.Start()
        Act()
        ' Once Act returns, the closer stops polling; if no box appeared, Text stays Nothing,
        ' which the mnuClose case expects.
        Done = True
        Closer.Join()
        Return Text
    End Function

    Private Sub PickEntry(Caption As String)
        ' Three pixels from the right edge falls on the arrow part, so the menu opens instead of
        ' raising Click.
        Mouse.Click(Button, Button.Width - 3, 10)
        ' Single throws unless exactly one entry carries the caption.
        Mouse.PopUp(Button).Items.Cast(Of ToolStripItem).Single(Function(i) i.Text = Caption).PerformClick()
    End Sub

    <Fact>
    Public Sub StartsWithTitleListsAndDrawnPreview()
        Assert.Equal("renvefen.Command 4.0 .NET (Demo) [Version " & Button.ProductVersion & "]", Demo.Text)
        Assert.Equal("7 - Office 2007", Find(Of ListBox)("ListBox1").Text)
        Assert.Equal("7 - Office 2007", Find(Of ComboBox)("ComboBox1").Text)
        Assert.Equal(100, Find(Of ComboBox)("ComboBox2").Items.Count)
        Assert.Equal("99 - ButtonTypeUserDefined", Find(Of ComboBox)("ComboBox2").Text)
        Assert.Equal("My New renvefenButton", Button.Text)
        ' Lower half of the face: the designer's gradient (227, 239, 255) to (174, 209, 255).
        Dim Face As Color = ScreenPixel(Button, 8, Button.Height - 6)
        ' The exact shade depends on where the row falls in the gradient, so only blue and the red
        ' range between its ends are checked.
        Assert.True(Face.B = 255 AndAlso Face.R >= 174 AndAlso Face.R <= 227, Face.ToString)
    End Sub

    <Theory>
    <InlineData("ListBox1", 6, "MenuStyle", 8)>
    <InlineData("ListBox1", 3, "DropDownSeparator", 2)>
    <InlineData("ComboBox1", 4, "MenuStyle", 4)>
    <InlineData("ComboBox2", 0, "Text", "OK")>
    <InlineData("ComboBox3", 0, "DropDownButtonSize", 0)>
    <InlineData("ComboBox4", 1, "DropDownSeparator", 1)>
    Public Sub ListsRestyleThePreview(List As String, Index As Integer, Prop As String, Value As Object)
        Dim Width As Integer = Button.Width
        Find(Of ListControl)(List).SelectedIndex = Index
        ' CStr on both sides compares numeric properties and the caption as text, since the data
        ' mixes integers and a string.
        Assert.Equal(CStr(Value), CStr(CallByName(Button, Prop, CallType.Get)))
        ' Restyling must not change the preview's width.
        Assert.Equal(Width, Button.Width)
    End Sub

    <Theory>
    <InlineData("CheckBox1", True, "BoldOnMouseMove")>
    <InlineData("CheckBox2", True, "UnderlineOnMouseMove")>
    <InlineData("CheckBox3", False, "Enabled")>
    <InlineData("CheckBox4", False, "ShowFocusRect")>
    <InlineData("CheckBox6", True, "AlwaysShowPopUp")>
    Public Sub CheckBoxesSetThePreview(Box As String, Checked As Boolean, Prop As String)
        Find(Of CheckBox)(Box).Checked = Checked
        Assert.Equal(Checked, CallByName(Button, Prop, CallType.Get))
    End Sub

    <Fact>
    Public Sub DisabledPreviewIsGreyed()
        Find(Of CheckBox)("CheckBox3").Checked = False
        ' ToArgb compares only the colour value, since Color equality also looks at named-colour
        ' state.
        Assert.Equal(Color.FromArgb(244, 244, 244).ToArgb, ScreenPixel(Button, 8, Button.Height - 6).ToArgb)
    End Sub

    <Fact>
    Public Sub IconAboveMovesThePreviewUpAndMakesItTaller()
        Dim Top As Integer = Button.Top, Height As Integer = Button.Height
        Find(Of CheckBox)("CheckBox5").Checked = True
        ' Top drops by 10 while Height grows by 10, so the bottom edge stays put; unchecking
        ' restores both.
        Assert.Equal({Top - 10, Height + 10}, {Button.Top, Button.Height})
        Assert.Equal(ContentAlignment.TopCenter, Button.ImageAlign)
        Find(Of CheckBox)("CheckBox5").Checked = False
        Assert.Equal({Top, Height}, {Button.Top, Button.Height})
    End Sub

    ' Mono's Process.Start opens no document here (see README): the feature list and help end in the form's message.
    <Fact>
    Public Sub ClickOnPreviewShowsTheFeatureList()
        ' X = 20 is on the main part, so this is a plain click, and Answer returns the text of the
        ' box it raises.
        Assert.Equal(ReadMeMissing, Answer(Sub() Mouse.Click(Button, 20, 10)))
    End Sub

    <Theory>
    <InlineData("Feature-Liste anzeigen", "mnuFeatures", ReadMeMissing)>
    <InlineData("Hilfe öffnen", "mnuHelp", "Die Datei renvefen.Command.chm konnte nicht gefunden werden!")>
    <InlineData("Menü schließen", "mnuClose", Nothing)>
    Public Sub MenuEntriesFromTheResxRaiseMenuClickWithTheirKey(Caption As String, Key As String, Message As String)
        Dim Keys As New List(Of String)
        AddHandler Button.MenuClick, Sub(s, e) Keys.Add(e.Key)
        ' A separate handler records keys, so the test sees exactly one MenuClick carrying the
        ' entry's key.
        Assert.Equal(Message, Answer(Sub() PickEntry(Caption)))
        Assert.Equal({Key}, Keys)
    End Sub

    <Fact>
    Public Sub LogoAndOrderEntryEndInProcessStart()
        For Each Act As Action In {Sub() Mouse.Click(Find(Of PictureBox)("PictureBox1"), 5, 5), Sub() PickEntry("Jetzt bestellen")}
            ' Assert.Throws needs the exact type: Mouse.Click rethrows the inner exception, and
            ' PerformClick runs without reflection, so both surface Win32Exception directly.
            Dim ex = Assert.Throws(Of Win32Exception)(Act)
            ' The stack trace shows the exception came from Process.Start and not from the
            ' controls.
            Assert.Contains("System.Diagnostics.Process.Start", ex.StackTrace)
        Next
    End Sub
End Class
