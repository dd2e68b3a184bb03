''' <summary>
''' Exercises renvefenButton as a drop-down button on a shown form: the caption chosen by
''' ButtonType, whether a click at a given X raises Click or opens the popup menu, and picking a
''' menu entry. xUnit builds a new instance for every test, so each gets a fresh form and button
''' holding entries mnuA and mnuB, and Dispose closes it. Mouse feeds raw mouse messages into the
''' control's protected WndProc by reflection and reads the private _PopUp field to reach the menu.
''' </summary>
Public Class ButtonTests
    Implements IDisposable
    Private ReadOnly Form As New Form
    Private ReadOnly Button As New renvefenButton With {.Size = New Size(150, 30), .DropDownButton = True}
    Private ReadOnly Keys As New List(Of String)
    Private Clicks As Integer

    Public Sub New()
        Button.MenuItems.Add(New renvefenButton.MenuItem("mnuA", "A"))
        Button.MenuItems.Add(New renvefenButton.MenuItem("mnuB", "B"))
        AddHandler Button.Click, Sub() Clicks += 1
        AddHandler Button.MenuClick, Sub(s, e) Keys.Add(e.Key)
        Form.Controls.Add(Button)
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    <Theory>
    <InlineData(renvefenButton.ButtonTypeEnum.ButtonTypeOK, "OK")>
    <InlineData(renvefenButton.ButtonTypeEnum.ButtonTypeLess, "Weniger")>
    <InlineData(renvefenButton.ButtonTypeEnum.ButtonTypeUserDefined, "Eigener Text")>
    Public Sub ButtonTypeWritesItsCaption(Type As renvefenButton.ButtonTypeEnum, Caption As String)
        ' Text is set first so the user-defined case can show that only that type keeps the
        ' caller's caption.
        Button.Text = "Eigener Text"
        Button.ButtonType = Type
        Assert.Equal(Caption, Button.Text)
    End Sub

    ' The arrow part is 12 px wide when small, 20 px when large.
    <Theory>
    <InlineData(20, renvefenButton.DropDownButtonSizeEnum.DropDownButtonSizeLarge, False, 1, False)>
    <InlineData(135, renvefenButton.DropDownButtonSizeEnum.DropDownButtonSizeSmall, False, 1, False)>
    <InlineData(135, renvefenButton.DropDownButtonSizeEnum.DropDownButtonSizeLarge, False, 0, True)>
    <InlineData(20, renvefenButton.DropDownButtonSizeEnum.DropDownButtonSizeSmall, True, 0, True)>
    Public Sub ArrowPartOrAlwaysShowPopUpOpensTheMenuInsteadOfClick(X As Integer, Size As Integer, Always As Boolean, ClickCount As Integer, Opened As Boolean)
        ' Width is 150 and the cases expect the arrow at the right edge: X = 135 lies outside a 12
        ' px part (138 to 149) but inside a 20 px part (130 to 149), and X = 20 opens the menu
        ' only with AlwaysShowPopUp.
        Button.DropDownButtonSize = Size
        Button.AlwaysShowPopUp = Always
        Mouse.Click(Button, X, 15)
        Assert.Equal(ClickCount, Clicks)
        Assert.Equal(Opened, Mouse.PopUp(Button).Visible)
    End Sub

    <Fact>
    Public Sub PickingAnEntryClosesTheMenuAndRaisesMenuClickWithItsKey()
        ' X = 145 is within 12 px of the right edge, so it opens the menu whichever arrow size is
        ' set; Items(1) below is mnuB.
        Mouse.Click(Button, 145, 15)
        Mouse.PopUp(Button).Items(1).PerformClick()
        Assert.Equal({"mnuB"}, Keys)
        Assert.False(Mouse.PopUp(Button).Visible)
    End Sub
End Class

''' <summary>Drives controls as the mouse does: messages through the control's own window procedure.</summary>
Public Module Mouse
    Private ReadOnly WndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)

    ''' <summary>A left click at (X, Y): WM_LBUTTONDOWN and WM_LBUTTONUP.</summary>
    Public Sub Click(c As Control, X As Integer, Y As Integer)
        Try
            For Each Msg As Integer In {&H201, &H202}
                ' wParam 1 marks the left button as held on the down message; lParam packs Y in
                ' the high word and X in the low, so (145, 15) gives 15 * 65536 + 145 = 983185.
                WndProc.Invoke(c, {Message.Create(c.Handle, Msg, New IntPtr(If(Msg = &H201, 1, 0)), New IntPtr(Y << 16 Or X))})
            Next
        Catch ex As TargetInvocationException
            ' Rethrowing the inner exception with its original stack trace lets callers assert on
            ' the control's own exception type and frames instead of TargetInvocationException.
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>The button's popup menu.</summary>
    Public Function PopUp(b As renvefenButton) As ContextMenuStrip
        Return CType(GetType(renvefenButton).GetField("_PopUp", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(b), ContextMenuStrip)
    End Function
End Module
