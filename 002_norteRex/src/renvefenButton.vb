''' <summary>
''' A button that paints itself: a gradient and a border per state (normal, hover, pressed,
''' checked = its popup menu is open, disabled) in the look of ButtonStyle, optionally with an
''' arrow part at the right edge that opens a popup menu of MenuItems and raises MenuClick.
''' </summary>
Public Class renvefenButton
    Inherits Button

    ''' <summary>
    ''' ButtonStyle values index StyleSeparator and reach DrawFace as plain Integers, so they stay 0
    ''' to 7 and share their numbers with the matching MenuStyleEnum members.
    ''' </summary>
    Public Enum ButtonStyleEnum
        ButtonStyle3D = 0
        ButtonStyleFlat = 1
        ButtonStyleWindowsXP = 2
        ButtonStyleOffice = 3
        ButtonStyleOffice2003 = 4
        ButtonStyleWindowsVista = 5
        ButtonStyleLinkButton = 6
        ButtonStyleOffice2007 = 7
    End Enum

    ''' <summary>The popup's look: the button styles but Link-Button, and 8 = the system's menu.</summary>
    Public Enum MenuStyleEnum
        ''' <summary>
        ''' Each value has the number of its ButtonStyleEnum counterpart, because DrawFace matches
        ''' both against ButtonStyleEnum cases; 8 never reaches DrawFace, since ShowPopUp uses the
        ''' system renderer for it.
        ''' </summary>
        ButtonStyle3D = 0
        ButtonStyleFlat = 1
        ButtonStyleWindowsXP = 2
        ButtonStyleOffice = 3
        ButtonStyleOffice2003 = 4
        ButtonStyleWindowsVista = 5
        ButtonStyleOffice2007 = 7
        ButtonStyleSystem = 8
    End Enum

    ''' <summary>
    ''' OnPaint passes Framed as BorderStyle = BorderStyleFlat, so BorderStyleNone leaves the face
    ''' with its fill only.
    ''' </summary>
    Public Enum BorderStyleEnum
        BorderStyleNone = 0
        BorderStyleFlat = 1
    End Enum

    ''' <summary>
    ''' Chooses ArrowWidth: 12 pixels for Small and 20 for Large, while ArrowWidth is 0 whenever
    ''' DropDownButton is off.
    ''' </summary>
    Public Enum DropDownButtonSizeEnum
        DropDownButtonSizeSmall = 0
        DropDownButtonSizeLarge = 1
    End Enum

    ''' <summary>
    ''' Read in OnPaint: Always draws the line between text area and arrow part, MouseOver draws it
    ''' only while the button is Hot, and None never does; each ButtonStyle assignment overwrites
    ''' it.
    ''' </summary>
    Public Enum DropDownSeparatorEnum
        None = 0
        Always = 1
        MouseOver = 2
    End Enum

    ''' <summary>
    ''' Predefined buttons 0-98, each with its caption in Captions; 99 keeps the own Text. The
    ''' values run without gaps, as the demo uses list indexes as values.
    ''' </summary>
    Public Enum ButtonTypeEnum
        ''' <summary>
        ''' The values are implicit and count up from 0, so each value is its own index into
        ''' Captions: ButtonTypeOK is 0, ButtonTypeLess 98, and ButtonTypeUserDefined 99, one past
        ''' the last caption.
        ''' </summary>
        ButtonTypeOK
        ButtonTypeCancel
        ButtonTypeYes
        ButtonTypeNo
        ButtonTypeAbort
        ButtonTypeRetry
        ButtonTypeIgnore
        ButtonTypeHelp
        ButtonTypeClose
        ButtonTypeApply
        ButtonTypeSave
        ButtonTypeSaveAs
        ButtonTypeOpen
        ButtonTypeNew
        ButtonTypeDelete
        ButtonTypeEdit
        ButtonTypePrint
        ButtonTypePrintPreview
        ButtonTypeSearch
        ButtonTypeFindNext
        ButtonTypeReplace
        ButtonTypeCopy
        ButtonTypeCut
        ButtonTypePaste
        ButtonTypeUndo
        ButtonTypeRedo
        ButtonTypeRefresh
        ButtonTypeBack
        ButtonTypeNext
        ButtonTypeFinish
        ButtonTypeStart
        ButtonTypeStop
        ButtonTypePause
        ButtonTypeContinue
        ButtonTypeAdd
        ButtonTypeRemove
        ButtonTypeInsert
        ButtonTypeSelect
        ButtonTypeSelectAll
        ButtonTypeBrowse
        ButtonTypeImport
        ButtonTypeExport
        ButtonTypeSend
        ButtonTypeReceive
        ButtonTypeReply
        ButtonTypeForward
        ButtonTypeLogin
        ButtonTypeLogout
        ButtonTypeRegister
        ButtonTypeSettings
        ButtonTypeOptions
        ButtonTypeProperties
        ButtonTypeDetails
        ButtonTypeInfo
        ButtonTypeAbout
        ButtonTypeExit
        ButtonTypeUpload
        ButtonTypeDownload
        ButtonTypeInstall
        ButtonTypeUninstall
        ButtonTypeUpdate
        ButtonTypeConnect
        ButtonTypeDisconnect
        ButtonTypeAccept
        ButtonTypeDecline
        ButtonTypeConfirm
        ButtonTypeReset
        ButtonTypeClear
        ButtonTypeCalculate
        ButtonTypeCheck
        ButtonTypeTest
        ButtonTypeRun
        ButtonTypeLoad
        ButtonTypeSort
        ButtonTypeFilter
        ButtonTypePreview
        ButtonTypeZoomIn
        ButtonTypeZoomOut
        ButtonTypeFirst
        ButtonTypePrevious
        ButtonTypeLast
        ButtonTypeUp
        ButtonTypeDown
        ButtonTypeHome
        ButtonTypeOrder
        ButtonTypeBuy
        ButtonTypePay
        ButtonTypeCart
        ButtonTypeMail
        ButtonTypeCall
        ButtonTypeShare
        ButtonTypeArchive
        ButtonTypeRestore
        ButtonTypeLock
        ButtonTypeUnlock
        ButtonTypeShow
        ButtonTypeHide
        ButtonTypeMore
        ButtonTypeLess
        ButtonTypeUserDefined
    End Enum

    ' The caption of each predefined ButtonType, in enum order.
    Private Shared ReadOnly Captions() As String = Split("OK|Abbrechen|Ja|Nein|Abbrechen|Wiederholen|Ignorieren|Hilfe|Schließen|Übernehmen|" &
        "Speichern|Speichern unter...|Öffnen|Neu|Löschen|Bearbeiten|Drucken|Seitenansicht|Suchen|Weitersuchen|" &
        "Ersetzen|Kopieren|Ausschneiden|Einfügen|Rückgängig|Wiederherstellen|Aktualisieren|< Zurück|Weiter >|Fertig stellen|" &
        "Starten|Stoppen|Pause|Fortsetzen|Hinzufügen|Entfernen|Einfügen|Auswählen|Alle auswählen|Durchsuchen...|" &
        "Importieren|Exportieren|Senden|Empfangen|Antworten|Weiterleiten|Anmelden|Abmelden|Registrieren|Einstellungen|" &
        "Optionen|Eigenschaften|Details|Info|Über...|Beenden|Hochladen|Herunterladen|Installieren|Deinstallieren|" &
        "Aktualisieren|Verbinden|Trennen|Annehmen|Ablehnen|Bestätigen|Zurücksetzen|Leeren|Berechnen|Prüfen|" &
        "Testen|Ausführen|Laden|Sortieren|Filtern|Vorschau|Vergrößern|Verkleinern|Erster|Vorheriger|" &
        "Letzter|Nach oben|Nach unten|Startseite|Bestellen|Kaufen|Bezahlen|Warenkorb|E-Mail|Anrufen|" &
        "Teilen|Archivieren|Wiederherstellen|Sperren|Entsperren|Anzeigen|Ausblenden|Mehr...|Weniger", "|")

    ' The separator each ButtonStyle brings along, by style value.
    Private Shared ReadOnly StyleSeparator() As DropDownSeparatorEnum = {DropDownSeparatorEnum.Always, DropDownSeparatorEnum.Always,
        DropDownSeparatorEnum.Always, DropDownSeparatorEnum.MouseOver, DropDownSeparatorEnum.MouseOver, DropDownSeparatorEnum.Always,
        DropDownSeparatorEnum.None, DropDownSeparatorEnum.None}

    ''' <summary>An entry of the popup menu; it loads from a .resx string "Key|Text" or "Key|Text|True" (checked).</summary>
    <TypeConverter(GetType(MenuItemConverter))>
    Public Class MenuItem
        ''' <summary>
        ''' Key is what MenuClick reports and Text the shown caption; Checked is copied onto the
        ''' popup entry each time ShowPopUp builds it, and picking an entry does not change it here.
        ''' </summary>
        Public Property Key As String
        Public Property Text As String
        Public Property Checked As Boolean

        ''' <summary>
        ''' Checked defaults to False, which matches the two-part "Key|Text" string form.
        ''' </summary>
        Public Sub New(ByVal Key As String, ByVal Text As String, Optional ByVal Checked As Boolean = False)
            Me.Key = Key
            Me.Text = Text
            Me.Checked = Checked
        End Sub
    End Class

    ''' <summary>
    ''' Lets the designer store a MenuItem in .resx as one string and read it back; ConvertTo and
    ''' ConvertFrom undo each other as long as Key and Text contain no "|".
    ''' </summary>
    Public Class MenuItemConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            ' String is the only source type added; every other type is left to the base
            ' converter.
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object) As Object
            If Not TypeOf value Is String Then Return MyBase.ConvertFrom(context, culture, value)
            ' Split yields the parts in order, so "Save|Speichern|True" gives Key "Save", Text
            ' "Speichern" and Checked True. A string with fewer than two parts makes Parts(1)
            ' throw IndexOutOfRangeException, and parts beyond the third are ignored.
            Dim Parts() As String = CStr(value).Split("|"c)
            ' AndAlso skips CBool when there are only two parts; CBool accepts "True" or "False"
            ' in any case and numeric strings, and any other third part throws
            ' InvalidCastException.
            Return New MenuItem(Parts(0), Parts(1), Parts.Length > 2 AndAlso CBool(Parts(2)))
        End Function

        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            ' Only the conversion from MenuItem to String is handled here; every other pair goes
            ' to the base.
            If destinationType IsNot GetType(String) OrElse Not TypeOf value Is MenuItem Then Return MyBase.ConvertTo(context, culture, value, destinationType)
            With CType(value, MenuItem)
                ' "|True" is appended only for checked entries, so an unchecked item is written in
                ' the two-part form, which ConvertFrom reads back as Checked False.
                Return .Key & "|" & .Text & If(.Checked, "|True", "")
            End With
        End Function
    End Class

    ''' <summary>
    ''' Carries only the Key of the picked entry, which PopUpItem_Click reads from the
    ''' ToolStripMenuItem's Tag.
    ''' </summary>
    Public Class MenuClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Key As String

        Public Sub New(ByVal Key As String)
            Me.Key = Key
        End Sub
    End Class

    ''' <summary>Raised when an entry of the popup menu is picked, with the entry's Key.</summary>
    Public Event MenuClick(ByVal sender As Object, ByVal e As MenuClickEventArgs)

    ''' <summary>
    ''' Created once per button and reused: ShowPopUp clears and refills its items at every opening,
    ''' Dispose releases it, and WithEvents binds PopUp_Closed to it.
    ''' </summary>
    Private WithEvents PopUp As New ContextMenuStrip
    ''' <summary>
    ''' _hover follows mouse enter and leave, and _down holds only while the left button is pressed.
    ''' _popUpClick is True only during the base OnMouseUp call of a release that opens the popup,
    ''' so OnClick can hold back Click then.
    ''' </summary>
    Private _hover, _down, _popUpClick As Boolean
    ''' <summary>
    ''' Backing fields of the properties whose setters repaint; LoadDefaults fills them in the
    ''' constructor.
    ''' </summary>
    Private _backColorFrom, _backColorTo, _backColorDisabledFrom, _backColorDisabledTo As Color
    Private _borderColor, _borderColorFocus, _borderColorDisabled, _foreColorDisabled As Color
    Private _backColorGradientStyle As LinearGradientMode = LinearGradientMode.Vertical
    Private _borderStyle As BorderStyleEnum = BorderStyleEnum.BorderStyleFlat
    ''' <summary>
    ''' The style starts as Office2007 without passing through the ButtonStyle setter, and
    ''' _dropDownSeparator starts at None (0), which is the StyleSeparator entry for Office2007.
    ''' </summary>
    Private _buttonStyle As ButtonStyleEnum = ButtonStyleEnum.ButtonStyleOffice2007
    Private _buttonType As ButtonTypeEnum = ButtonTypeEnum.ButtonTypeUserDefined
    ''' <summary>
    ''' _textVisible and _showFocusRect are set True in the constructor, while _dropDownButton
    ''' starts False, so ArrowWidth stays 0 until the arrow part is switched on.
    ''' </summary>
    Private _dropDownButton, _textVisible, _showFocusRect, _loadDefaults As Boolean
    Private _dropDownButtonSize As DropDownButtonSizeEnum
    Private _dropDownSeparator As DropDownSeparatorEnum

    Public Sub New()
        MyBase.New()
        ' ResizeRedraw repaints the whole face on each resize, because the gradient, the arrow
        ' position and the text area all depend on Width and Height. Double buffering keeps the
        ' clear-then-draw sequence of OnPaint from flickering.
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        ' A read-only auto-property can be assigned only here, so this list instance lasts for the
        ' button's whole life; callers add and remove entries in it.
        MenuItems = New List(Of MenuItem)
        _textVisible = True
        _showFocusRect = True
        ' Goes through the setter last, which assigns every default colour and the menu font; each
        ' colour setter along the way also calls Invalidate.
        LoadDefaults = True
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The popup is released only on an explicit Dispose; when disposing is False it is left
        ' alone.
        If disposing Then PopUp.Dispose()
        MyBase.Dispose(disposing)
    End Sub

#Region "Properties"
    ' Colours of the resting states repaint at once; those of hover, pressed and the open menu
    ' are read when the button enters that state, and the Menu* ones when the popup opens.

    Public Property BackColorFrom As Color
        Get
            Return _backColorFrom
        End Get
        Set(ByVal value As Color)
            _backColorFrom = value
            Invalidate()
        End Set
    End Property

    Public Property BackColorTo As Color
        Get
            Return _backColorTo
        End Get
        Set(ByVal value As Color)
            _backColorTo = value
            Invalidate()
        End Set
    End Property

    Public Property BackColorDisabledFrom As Color
        Get
            Return _backColorDisabledFrom
        End Get
        Set(ByVal value As Color)
            _backColorDisabledFrom = value
            Invalidate()
        End Set
    End Property

    Public Property BackColorDisabledTo As Color
        Get
            Return _backColorDisabledTo
        End Get
        Set(ByVal value As Color)
            _backColorDisabledTo = value
            Invalidate()
        End Set
    End Property

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            _borderColor = value
            Invalidate()
        End Set
    End Property

    Public Property BorderColorFocus As Color
        Get
            Return _borderColorFocus
        End Get
        Set(ByVal value As Color)
            _borderColorFocus = value
            Invalidate()
        End Set
    End Property

    Public Property BorderColorDisabled As Color
        Get
            Return _borderColorDisabled
        End Get
        Set(ByVal value As Color)
            _borderColorDisabled = value
            Invalidate()
        End Set
    End Property

    Public Property ForeColorDisabled As Color
        Get
            Return _foreColorDisabled
        End Get
        Set(ByVal value As Color)
            _foreColorDisabled = value
            Invalidate()
        End Set
    End Property

    Public Property BackColorGradientStyle As LinearGradientMode
        Get
            Return _backColorGradientStyle
        End Get
        Set(ByVal value As LinearGradientMode)
            _backColorGradientStyle = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' These auto-properties have no setter logic; OnPaint reads them when the button enters the
    ''' state they colour.
    ''' </summary>
    Public Property HoverColorFrom As Color
    Public Property HoverColorTo As Color
    Public Property DownColorFrom As Color
    Public Property DownColorTo As Color
    Public Property CheckedBackColorFrom As Color
    Public Property CheckedBackColorTo As Color
    Public Property BorderColorHover As Color
    Public Property ForeColorHover As Color
    Public Property ForeColorDown As Color
    Public Property ForeColorChecked As Color

    Public Property MenuBackColor As Color
    Public Property MenuBackColorHover As Color
    Public Property MenuBackColorChecked As Color
    Public Property MenuBorderColor As Color
    Public Property MenuSelectedBorderColor As Color
    Public Property MenuForeColor As Color
    Public Property MenuForeColorHover As Color
    Public Property MenuCheckMarkColorFrom As Color
    Public Property MenuCheckMarkColorTo As Color
    ''' <summary>
    ''' Assigned to PopUp.Font at every opening, so a change shows the next time the menu opens.
    ''' </summary>
    Public Property MenuFont As Font
    ''' <summary>
    ''' Read at every opening: ButtonStyleSystem selects the system renderer, and any other value
    ''' gets a new MenuRenderer that reads it for the border and the hovered entry.
    ''' </summary>
    Public Property MenuStyle As MenuStyleEnum = MenuStyleEnum.ButtonStyleOffice2007
    Public ReadOnly Property MenuItems As List(Of MenuItem)

    ''' <summary>The caption turns bold while the mouse is over the button.</summary>
    Public Property BoldOnMouseMove As Boolean
    ''' <summary>The caption is underlined while the mouse is over the button.</summary>
    Public Property UnderlineOnMouseMove As Boolean
    ''' <summary>A click anywhere on the button opens the popup menu instead of raising Click.</summary>
    Public Property AlwaysShowPopUp As Boolean

    Public Property BorderStyle As BorderStyleEnum
        Get
            Return _borderStyle
        End Get
        Set(ByVal value As BorderStyleEnum)
            _borderStyle = value
            Invalidate()
        End Set
    End Property

    ''' <summary>The look; it brings its own DropDownSeparator, and Link-Button underlines on hover.</summary>
    Public Property ButtonStyle As ButtonStyleEnum
        Get
            Return _buttonStyle
        End Get
        Set(ByVal value As ButtonStyleEnum)
            _buttonStyle = value
            ' StyleSeparator is indexed by the style value, so assigning ButtonStyle overwrites
            ' any DropDownSeparator set earlier; assign DropDownSeparator after ButtonStyle to
            ' keep your own. A value outside 0 to 7 throws IndexOutOfRangeException here.
            DropDownSeparator = StyleSeparator(value)
            ' Choosing Link-Button switches UnderlineOnMouseMove on, and leaving that style does
            ' not switch it off again.
            If value = ButtonStyleEnum.ButtonStyleLinkButton Then UnderlineOnMouseMove = True
            Invalidate()
        End Set
    End Property

    ''' <summary>A predefined type writes its caption into Text; ButtonTypeUserDefined leaves Text alone.</summary>
    Public Property ButtonType As ButtonTypeEnum
        Get
            Return _buttonType
        End Get
        Set(ByVal value As ButtonTypeEnum)
            _buttonType = value
            ' Captions is indexed by the enum value, and Text's own setter repaints. UserDefined
            ' keeps whatever caption was written last, and a value cast from an integer outside 0
            ' to 99 throws IndexOutOfRangeException here.
            If value <> ButtonTypeEnum.ButtonTypeUserDefined Then Text = Captions(value)
        End Set
    End Property

    ''' <summary>Shows the arrow part at the right edge that opens the popup menu.</summary>
    Public Property DropDownButton As Boolean
        Get
            Return _dropDownButton
        End Get
        Set(ByVal value As Boolean)
            _dropDownButton = value
            ' A repaint is needed because the arrow, the separator and the narrower text area all
            ' depend on this flag.
            Invalidate()
        End Set
    End Property

    Public Property DropDownButtonSize As DropDownButtonSizeEnum
        Get
            Return _dropDownButtonSize
        End Get
        Set(ByVal value As DropDownButtonSizeEnum)
            _dropDownButtonSize = value
            Invalidate()
        End Set
    End Property

    Public Property DropDownSeparator As DropDownSeparatorEnum
        Get
            Return _dropDownSeparator
        End Get
        Set(ByVal value As DropDownSeparatorEnum)
            _dropDownSeparator = value
            Invalidate()
        End Set
    End Property

    Public Property TextVisible As Boolean
        Get
            Return _textVisible
        End Get
        Set(ByVal value As Boolean)
            _textVisible = value
            Invalidate()
        End Set
    End Property

    Public Property ShowFocusRect As Boolean
        Get
            Return _showFocusRect
        End Get
        Set(ByVal value As Boolean)
            _showFocusRect = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Setting True loads the default colours and menu font (those a new button starts with).</summary>
    Public Property LoadDefaults As Boolean
        Get
            Return _loadDefaults
        End Get
        Set(ByVal value As Boolean)
            _loadDefaults = value
            ' Setting False only stores the flag, and the colours already loaded stay as they are.
            If Not value Then Return
            ' Colours come in pairs of gradient start and end; the Down gradient is the Hover
            ' gradient reversed, so a pressed button looks inverted.
            BackColorFrom = Color.FromArgb(227, 239, 255) : BackColorTo = Color.FromArgb(174, 209, 255)
            HoverColorFrom = Color.FromArgb(255, 231, 162) : HoverColorTo = Color.FromArgb(255, 172, 66)
            DownColorFrom = Color.FromArgb(255, 172, 66) : DownColorTo = Color.FromArgb(255, 231, 162)
            CheckedBackColorFrom = Color.FromArgb(255, 231, 162) : CheckedBackColorTo = Color.FromArgb(251, 242, 63)
            ' The disabled gradient and the check-mark gradient use the same colour at both ends,
            ' so both fill solid.
            BackColorDisabledFrom = Color.FromArgb(244, 244, 244) : BackColorDisabledTo = BackColorDisabledFrom
            BorderColor = Color.FromArgb(101, 141, 207) : BorderColorHover = Color.Black : BorderColorFocus = Color.Black
            BorderColorDisabled = Color.FromArgb(201, 199, 186)
            ForeColorHover = Color.Black : ForeColorDown = Color.Black : ForeColorChecked = Color.Black
            ForeColorDisabled = Color.FromArgb(161, 161, 146)
            MenuBackColor = Color.FromArgb(245, 245, 245) : MenuBackColorHover = Color.FromArgb(220, 240, 249)
            ' MenuBackColorChecked copies the hover colour only at load time, so a later change to
            ' MenuBackColorHover does not carry over.
            MenuBackColorChecked = MenuBackColorHover : MenuBorderColor = Color.FromArgb(160, 160, 160)
            MenuSelectedBorderColor = Color.FromArgb(168, 216, 235)
            MenuForeColor = Color.Black : MenuForeColorHover = Color.Black
            MenuCheckMarkColorFrom = Color.FromArgb(241, 241, 241) : MenuCheckMarkColorTo = MenuCheckMarkColorFrom
            MenuFont = SystemFonts.MenuFont
        End Set
    End Property
#End Region

#Region "Mouse and popup"
    Private ReadOnly Property ArrowWidth As Integer
        Get
            ' Every hit test, the arrow layout and the text-area width use this value: a Width of
            ' 100 with a Small arrow gives a text area 88 wide and an arrow part from x 88 to 99.
            If Not DropDownButton Then Return 0
            Return If(DropDownButtonSize = DropDownButtonSizeEnum.DropDownButtonSizeSmall, 12, 20)
        End Get
    End Property

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        ' OnPaint reads this flag for the hover colours, the bold or underlined caption, and the
        ' MouseOver separator.
        _hover = True
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        ' On leave the hover colours end, but a press that is still held keeps the Down colours,
        ' since _down comes first in OnPaint.
        _hover = False
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        ' A right or middle press sets _down False, so only a left press paints the Down colours
        ' and the sunken 3D border.
        _down = e.Button = MouseButtons.Left
        MyBase.OnMouseDown(e)
    End Sub

    ''' <summary>
    ''' A release on the arrow part (or anywhere with AlwaysShowPopUp) opens the popup; the Click
    ''' the base raises within this call is held back then.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' _down is cleared before the base call, so any repaint that starts from it draws the
        ' released state.
        _down = False
        ' Example: a Width of 100 with a Large arrow (20) opens the popup for a left release at X
        ' 80 to 99. With DropDownButton off, ArrowWidth is 0, and an X at or beyond Width is never
        ' inside ClientRectangle, so only AlwaysShowPopUp can open the popup then. A release
        ' outside the button never opens it.
        _popUpClick = e.Button = MouseButtons.Left AndAlso ClientRectangle.Contains(e.Location) AndAlso
            (AlwaysShowPopUp OrElse e.X >= Width - ArrowWidth)
        ' When the release completes a click, the base raises Click during this call; OnClick then
        ' sees _popUpClick True and swallows it.
        MyBase.OnMouseUp(e)
        If _popUpClick Then
            ' The flag is cleared before ShowPopUp, so later keyboard clicks with Space or Enter
            ' still reach OnClick.
            _popUpClick = False
            ShowPopUp()
        End If
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        ' Outside OnMouseUp the flag is False, so keyboard activation and PerformClick raise Click
        ' as usual.
        If Not _popUpClick Then MyBase.OnClick(e)
    End Sub

    Private Sub ShowPopUp()
        ' Items are rebuilt from MenuItems at every opening, so edits to the list show the next
        ' time the menu opens.
        PopUp.Items.Clear()
        For Each Item As MenuItem In MenuItems
            ' Tag carries the Key for PopUpItem_Click to report; Checked is copied, not bound, so
            ' the tick shows the MenuItem's state as it was at opening.
            Dim mi As New ToolStripMenuItem(Item.Text) With {.Tag = Item.Key, .Checked = Item.Checked}
            AddHandler mi.Click, AddressOf PopUpItem_Click
            PopUp.Items.Add(mi)
        Next
        ' Font and renderer are set again at each opening, so any change to MenuFont or MenuStyle
        ' since the last opening takes effect.
        PopUp.Font = MenuFont
        If MenuStyle = MenuStyleEnum.ButtonStyleSystem Then
            PopUp.Renderer = New ToolStripSystemRenderer
        Else
            PopUp.Renderer = New MenuRenderer(Me)
        End If
        ' The point is in the button's client coordinates, so the popup's top-left corner sits at
        ' the button's bottom-left corner.
        PopUp.Show(Me, New Point(0, Height))
        ' The repaint lets OnPaint see PopUp.Visible and draw the Checked colours while the menu
        ' is open; PopUp_Closed repaints them away.
        Invalidate()
    End Sub

    Private Sub PopUpItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The menu is closed before the event is raised, so handlers run with the menu gone and
        ' the button already repainted through PopUp_Closed.
        PopUp.Close()
        ' A Key of Nothing arrives as Nothing after CStr.
        RaiseEvent MenuClick(Me, New MenuClickEventArgs(CStr(CType(sender, ToolStripItem).Tag)))
    End Sub

    Private Sub PopUp_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles PopUp.Closed
        ' PopUp.Visible is False by now, so this repaint leaves the Checked colours.
        Invalidate()
    End Sub
#End Region

#Region "Painting"
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim BackFrom, BackTo, Border, Fore As Color
        ' The priority runs disabled, pressed, menu open, hover, then rest; for example, a press
        ' while the menu is open paints the Down colours. The focus border colour appears only in
        ' the resting state.
        If Not Enabled Then
            BackFrom = BackColorDisabledFrom : BackTo = BackColorDisabledTo : Border = BorderColorDisabled : Fore = ForeColorDisabled
        ElseIf _down Then
            BackFrom = DownColorFrom : BackTo = DownColorTo : Border = BorderColorHover : Fore = ForeColorDown
        ElseIf PopUp.Visible Then
            BackFrom = CheckedBackColorFrom : BackTo = CheckedBackColorTo : Border = BorderColorHover : Fore = ForeColorChecked
        ElseIf _hover Then
            BackFrom = HoverColorFrom : BackTo = HoverColorTo : Border = BorderColorHover : Fore = ForeColorHover
        Else
            BackFrom = BackColorFrom : BackTo = BackColorTo : Border = If(Focused, BorderColorFocus, BorderColor) : Fore = ForeColor
        End If
        ' Hot drives the Office style's fill and frame and the MouseOver separator, and it is
        ' never True while the button is disabled.
        Dim Hot As Boolean = Enabled AndAlso (_down OrElse _hover OrElse PopUp.Visible)

        ' Clearing to BackColor first leaves that colour wherever the face isn't painted: the
        ' rounded corners, the Office style at rest, and Link-Button.
        g.Clear(BackColor)
        g.SmoothingMode = SmoothingMode.AntiAlias
        ' The rectangle is one pixel smaller than the client area so that the pen's right and
        ' bottom edges land inside it; a 100x23 button gives r = 0, 0, 99, 22.
        DrawFace(g, New Rectangle(0, 0, Width - 1, Height - 1), ButtonStyle, BackFrom, BackTo, BackColorGradientStyle, Border,
                 BorderStyle = BorderStyleEnum.BorderStyleFlat, Hot, _down)
        ' Anti-aliasing is used only for the face; the arrow and the separator line are drawn with
        ' it off, so they stay pixel-sharp.
        g.SmoothingMode = SmoothingMode.None

        ' Text, image and focus rectangle are all laid out in this area, which leaves out the
        ' arrow part.
        Dim TextArea As New Rectangle(0, 0, Width - ArrowWidth, Height)
        If DropDownButton Then
            ' Example: with Width 100, Height 23 and a Large arrow, x is 80, cx 90 and cy 11, so
            ' the triangle has the points (87,10), (94,10) and (90,14), filled in the state's text
            ' colour.
            Dim x As Integer = TextArea.Right, cx As Integer = x + ArrowWidth \ 2, cy As Integer = Height \ 2
            Using b As New SolidBrush(Fore)
                g.FillPolygon(b, {New Point(cx - 3, cy - 1), New Point(cx + 4, cy - 1), New Point(cx, cy + 3)})
            End Using
            If DropDownSeparator = DropDownSeparatorEnum.Always OrElse (DropDownSeparator = DropDownSeparatorEnum.MouseOver AndAlso Hot) Then
                Using p As New Pen(Border)
                    ' A vertical line on the boundary between text area and arrow part, 3 pixels
                    ' in from the top and bottom, drawn in the state's border colour.
                    g.DrawLine(p, x, 3, x, Height - 4)
                End Using
            End If
        End If

        If Image IsNot Nothing Then
            ' ContentAlignment values are powers of two, four per row: column = log2 Mod 4, row = log2 \ 4.
            Dim n As Integer = CInt(Math.Log(ImageAlign, 2))
            ' * binds tighter than \, so the offset is column times free space, then halved.
            ' Example: MiddleRight (64) gives n 6, column 2 and row 1; an 80x23 area with a 16x16
            ' image gives X 64 and Y 3. An image larger than the area gets negative offsets.
            Dim Pos As New Point(TextArea.X + (n Mod 4) * (TextArea.Width - Image.Width) \ 2, TextArea.Y + (n \ 4) * (TextArea.Height - Image.Height) \ 2)
            ' A disabled image is drawn greyed by ControlPaint against BackColor; either way the
            ' image keeps its natural size.
            If Enabled Then g.DrawImage(Image, Pos.X, Pos.Y, Image.Width, Image.Height) Else ControlPaint.DrawImageDisabled(g, Image, Pos.X, Pos.Y, BackColor)
        End If

        If TextVisible Then
            Dim Style As FontStyle = Font.Style
            ' The extra styles add to the Font's own style and apply only while the mouse is over
            ' the button.
            If _hover AndAlso BoldOnMouseMove Then Style = Style Or FontStyle.Bold
            If _hover AndAlso UnderlineOnMouseMove Then Style = Style Or FontStyle.Underline
            ' A new Font is built on every paint and disposed at End Using, together with the
            ' brush and the format.
            Using f As New Font(Font, Style), b As New SolidBrush(Fore), sf As New StringFormat
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center
                ' Show hides the & and underlines the character after it, so "&Save" shows Save
                ' with the S underlined. The text is always centred in TextArea, since TextAlign
                ' is not read.
                sf.HotkeyPrefix = Drawing.Text.HotkeyPrefix.Show
                g.DrawString(Text, f, b, TextArea, sf)
            End Using
        End If

        ' The focus rectangle is inset 3 pixels inside the text area, so it never covers the arrow
        ' part.
        If ShowFocusRect AndAlso Focused AndAlso Enabled Then ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(TextArea, -3, -3))
    End Sub

    ''' <summary>
    ''' Fills and frames r in the look of Style (a ButtonStyleEnum or MenuStyleEnum value): the
    ''' button's face and the popup's hover entry. Office fills and frames only while Hot.
    ''' </summary>
    Private Shared Sub DrawFace(ByVal g As Graphics, ByVal r As Rectangle, ByVal Style As Integer, ByVal BackFrom As Color, ByVal BackTo As Color,
                                ByVal Mode As LinearGradientMode, ByVal Border As Color, ByVal Framed As Boolean, ByVal Hot As Boolean, ByVal Down As Boolean)
        ' The defaults give a square, unglossed gradient face. 3D (0) and Office2003 (4) have no
        ' Case and keep them; they differ only in that 3D gets a ControlPaint border below.
        Dim Fill As Boolean = True, Round As Boolean = False, Gloss As Boolean = False
        Select Case Style
            ' Flat paints a solid fill of BackFrom.
            Case ButtonStyleEnum.ButtonStyleFlat : BackTo = BackFrom
            Case ButtonStyleEnum.ButtonStyleWindowsXP : Round = True
            ' Office fills and frames nothing while Hot is False, which leaves the cleared
            ' background showing.
            Case ButtonStyleEnum.ButtonStyleOffice : Fill = Hot : Framed = Framed AndAlso Hot
            Case ButtonStyleEnum.ButtonStyleWindowsVista : Round = True : Gloss = True
            ' Link-Button draws neither fill nor frame, so only the text, the image and the arrow
            ' show.
            Case ButtonStyleEnum.ButtonStyleLinkButton : Fill = False : Framed = False
            Case ButtonStyleEnum.ButtonStyleOffice2007 : Gloss = True
        End Select
        Using Path As New GraphicsPath
            If Round Then
                ' Four 6x6 arcs give corners of radius 3, running clockwise from the top-left;
                ' CloseFigure joins the last arc to the first.
                Path.AddArc(r.X, r.Y, 6, 6, 180, 90)
                Path.AddArc(r.Right - 6, r.Y, 6, 6, 270, 90)
                Path.AddArc(r.Right - 6, r.Bottom - 6, 6, 6, 0, 90)
                Path.AddArc(r.X, r.Bottom - 6, 6, 6, 90, 90)
                Path.CloseFigure()
            Else
                Path.AddRectangle(r)
            End If
            If Fill Then
                ' The brush rectangle is one pixel larger than r, so for an r of 99x22 the
                ' gradient spans the full 100x23 button.
                Using b As New LinearGradientBrush(New Rectangle(r.X, r.Y, r.Width + 1, r.Height + 1), BackFrom, BackTo, Mode)
                    g.FillPath(b, Path)
                End Using
                If Gloss Then
                    ' White at alpha 72 of 255 lightens the upper half: for an r 22 high, the band
                    ' is 10 pixels high and starts 2 pixels in.
                    Using b As New SolidBrush(Color.FromArgb(72, Color.White))
                        g.FillRectangle(b, r.X + 2, r.Y + 2, r.Width - 3, r.Height \ 2 - 1)
                    End Using
                End If
            End If
            ' The branch is empty on purpose: an unframed face gets no border at all.
            If Not Framed Then
            ElseIf Style = ButtonStyleEnum.ButtonStyle3D Then
                ' DrawBorder3D draws inside its bounds, so r is grown back to full size; Down
                ' sinks the border, otherwise it is raised.
                ControlPaint.DrawBorder3D(g, New Rectangle(r.X, r.Y, r.Width + 1, r.Height + 1), If(Down, Border3DStyle.Sunken, Border3DStyle.Raised))
            Else
                Using p As New Pen(Border)
                    ' The pen follows the same path as the fill, rounded or square.
                    g.DrawPath(p, Path)
                End Using
            End If
        End Using
    End Sub

    ''' <summary>Paints the popup with the Menu* colours in the look of MenuStyle.</summary>
    Private Class MenuRenderer
        Inherits ToolStripProfessionalRenderer
        ''' <summary>
        ''' Held so the Menu* properties are read at paint time, which means the renderer shows the
        ''' owner's current colours.
        ''' </summary>
        Private ReadOnly Owner As renvefenButton

        Public Sub New(ByVal Owner As renvefenButton)
            Me.Owner = Owner
        End Sub

        Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
            ' The whole strip is cleared to one colour instead of the professional gradient.
            e.Graphics.Clear(Owner.MenuBackColor)
        End Sub

        Protected Overrides Sub OnRenderImageMargin(ByVal e As ToolStripRenderEventArgs)
            ' The left margin behind the check marks gets a horizontal gradient; with the default
            ' colours both ends are the same.
            Using b As New LinearGradientBrush(e.AffectedBounds, Owner.MenuCheckMarkColorFrom, Owner.MenuCheckMarkColorTo, LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(b, e.AffectedBounds)
            End Using
        End Sub

        Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
            Dim r As New Rectangle(Point.Empty, e.ToolStrip.Size)
            ' A 3D menu gets a raised border, and every other MenuStyle gets a one-pixel solid
            ' line in MenuBorderColor.
            If Owner.MenuStyle = MenuStyleEnum.ButtonStyle3D Then
                ControlPaint.DrawBorder3D(e.Graphics, r, Border3DStyle.Raised)
            Else
                ControlPaint.DrawBorder(e.Graphics, r, Owner.MenuBorderColor, ButtonBorderStyle.Solid)
            End If
        End Sub

        Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As ToolStripItemRenderEventArgs)
            ' Only the hovered entry is painted; all others keep the strip background.
            If Not e.Item.Selected Then Return
            ' Hot is passed as True so the Office style also fills and frames the entry. Both
            ' gradient ends are MenuBackColorHover, so the fill is solid, with square or rounded
            ' corners by MenuStyle; the rectangle starts 2 pixels in and ends at the item width
            ' minus 3.
            DrawFace(e.Graphics, New Rectangle(2, 0, e.Item.Width - 5, e.Item.Height - 1), Owner.MenuStyle, Owner.MenuBackColorHover,
                     Owner.MenuBackColorHover, LinearGradientMode.Vertical, Owner.MenuSelectedBorderColor, True, True, False)
        End Sub

        Protected Overrides Sub OnRenderItemCheck(ByVal e As ToolStripItemImageRenderEventArgs)
            ' Fills the box behind the check mark with MenuBackColorChecked, then draws the glyph
            ' over it in MenuForeColor.
            Using b As New SolidBrush(Owner.MenuBackColorChecked)
                e.Graphics.FillRectangle(b, e.ImageRectangle)
            End Using
            ControlPaint.DrawMenuGlyph(e.Graphics, e.ImageRectangle, MenuGlyph.Checkmark, Owner.MenuForeColor, Owner.MenuBackColorChecked)
        End Sub

        Protected Overrides Sub OnRenderItemText(ByVal e As ToolStripItemTextRenderEventArgs)
            ' Only the colour is set, by whether the entry is hovered, before the base draws the
            ' text.
            e.TextColor = If(e.Item.Selected, Owner.MenuForeColorHover, Owner.MenuForeColor)
            MyBase.OnRenderItemText(e)
        End Sub
    End Class
#End Region

End Class
