''' <summary>
''' Demo form that drives the properties of one custom button, MyButton, from list boxes, combo
''' boxes and check boxes, and shows how it behaves. On load, each list is filled with entries
''' written as "number - name", and most selection handlers read that leading number back as the
''' property value. Changing ListBox1 also sets the selections in ComboBox1 and ComboBox4, which
''' fires their own handlers, so one choice updates several properties in turn. Clicking the button
''' or one of its menu entries opens a local read-me file, a help file or a web page.
''' </summary>
Public Class frmDemo

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' Draws a bottom border one pixel above Height, because Height - 1 is the last visible row
        ' of pixels.
        e.Graphics.DrawLine(Pens.Black, 0, Panel1.Height - 1, Panel1.Width, Panel1.Height - 1)
    End Sub

    Private Sub frmDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ProductVersion is the version of the assembly that holds the button's control class, so
        ' the title shows the control's version rather than this demo's.
        Text &= " [Version " & MyButton.ProductVersion & "]"

        With ComboBox4.Items
            .Add("0 - None")
            .Add("1 - Always")
            .Add("2 - MouseOver")
        End With
        With ComboBox1.Items
            .Add("0 - 3D")
            .Add("1 - Flat")
            .Add("2 - Windows XP")
            .Add("3 - Office")
            .Add("4 - Office 2003")
            .Add("5 - Windows Vista")
            .Add("7 - Office 2007")
            .Add("8 - System")
        End With
        With ListBox1.Items
            .Add("0 - Button 3D")
            .Add("1 - Flat-Button")
            .Add("2 - Windows XP")
            .Add("3 - Office")
            .Add("4 - Office 2003")
            .Add("5 - Windows Vista")
            .Add("6 - Link-Button")
            .Add("7 - Office 2007")
        End With
        ' Selecting index 7 ("7 - Office 2007") fires ListBox1_SelectedIndexChanged at once, which
        ' also sets the initial menu style and separator selection.
        ListBox1.SelectedIndex = 7

        With ComboBox2.Items
            ' GetNames and GetValues return their entries in the same order, so Names(i) and
            ' Values(i) belong together in each "value - name" entry.
            Dim Names() As String = System.Enum.GetNames(GetType(norteRex.renvefenButton.ButtonTypeEnum))
            Dim Values() As Integer = System.Enum.GetValues(GetType(norteRex.renvefenButton.ButtonTypeEnum))
            For i As Integer = 0 To Names.GetUpperBound(0)
                .Add(Values(i) & " - " & Names(i))
            Next
        End With
        ComboBox2.SelectedIndex = 99

        With ComboBox3.Items
            .Add("0 - Small")
            .Add("1 - Large")
        End With
        ComboBox3.SelectedIndex = 1
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        With ListBox1
            If .SelectedIndex >= 0 Then
                ' Only the first character is parsed, so this works for single-digit codes only.
                ' For example, "4 - Office 2003" gives Val("4") = 4.
                Dim ButtonStyle As Integer = Val(.Text.Substring(0, 1))
                MyButton.ButtonStyle = ButtonStyle
                If ButtonStyle <> CInt(norteRex.renvefenButton.ButtonStyleEnum.ButtonStyleLinkButton) Then
                    ' Leaving the link style resets the font to regular, then restores
                    ' underline-on-hover from CheckBox2.
                    MyButton.Font = New System.Drawing.Font(MyButton.Font, FontStyle.Regular)
                    MyButton.UnderlineOnMouseMove = CheckBox2.Checked
                    ' FindString matches entries that start with the digit. For example, style 4
                    ' selects "4 - Office 2003" at index 4, which in turn sets MenuStyle to 4. If
                    ' no entry matches, it returns -1, and the ComboBox1 handler's guard then
                    ' skips it.
                    ComboBox1.SelectedIndex = ComboBox1.FindString(CStr(ButtonStyle))
                Else
                    ' ComboBox1 has no entry starting with 6, so the link style falls back to
                    ' index 7, which is "8 - System".
                    ComboBox1.SelectedIndex = 7
                End If
                ' The separator items are listed as 0, 1 and 2, so the current DropDownSeparator
                ' value doubles as the index of the matching entry.
                ComboBox4.SelectedIndex = MyButton.DropDownSeparator
            End If
        End With
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        With ComboBox1
            If .SelectedIndex >= 0 Then
                Dim MenuStyle As Integer = Val(.Text.Substring(0, 1))
                MyButton.MenuStyle = MenuStyle
            End If
        End With
    End Sub


    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        With ComboBox2
            If .SelectedIndex >= 0 Then
                ' The position of the selected item, not the number in its text, is passed as
                ' ButtonType.
                Dim ButtonType = .SelectedIndex

                With MyButton
                    ' The width is saved before the type changes and written back afterwards, so
                    ' the demo button keeps its size.
                    Dim w = .Width
                    ' The text is cleared first so that any text present after the type is set
                    ' comes from the type itself. If none does, the check below sets a default
                    ' caption.
                    .Text = ""
                    .ButtonType = ButtonType
                    .Width = w
                    If .Text.Length = 0 Then .Text = "My New renvefenButton"
                    .TextVisible = True

                    ' The image alignment is reapplied so it stays in step with CheckBox5 after
                    ' the type changes.
                    If CheckBox5.Checked Then
                        .ImageAlign = ContentAlignment.TopCenter
                    Else
                        .ImageAlign = ContentAlignment.MiddleCenter
                    End If
                End With
            End If
        End With
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        With ComboBox3
            If .SelectedIndex >= 0 Then
                ' The item positions are 0 = Small and 1 = Large, and that index is passed on
                ' directly as the size.
                MyButton.DropDownButtonSize = .SelectedIndex
            End If
        End With
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        MyButton.BoldOnMouseMove = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        MyButton.UnderlineOnMouseMove = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        MyButton.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        MyButton.ShowFocusRect = CheckBox4.Checked
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        ' The vertical gradient fills the panel, the brush is disposed once painted, and a line at
        ' y = 0 draws its top border.
        Dim gr As New Drawing2D.LinearGradientBrush(Panel2.ClientRectangle, Color.FromArgb(255, 231, 162), _
            Color.FromArgb(255, 172, 66), Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(gr, Panel2.ClientRectangle)
        gr.Dispose()
        e.Graphics.DrawLine(Pens.Black, 0, 0, Panel2.Width, 0)
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            ' Moving up 10 and growing 10 keeps the bottom edge fixed. For example, Top 50 and
            ' Height 30 become 40 and 40, so the bottom stays at 80. Unchecking reverses this
            ' exactly.
            Label4.Top -= 10
            MyButton.Top -= 10
            MyButton.Height += 10
            MyButton.ImageAlign = ContentAlignment.TopCenter
        Else
            Label4.Top += 10
            MyButton.Top += 10
            MyButton.Height -= 10
            MyButton.ImageAlign = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        With ComboBox4
            If .SelectedIndex >= 0 Then
                MyButton.DropDownSeparator = .SelectedIndex
            End If
        End With
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        MyButton.AlwaysShowPopUp = CheckBox6.Checked
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub MyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyButton.Click
        ShowFeatureList()
    End Sub

    Private Sub MyButton_MenuClick(ByVal sender As System.Object, ByVal e As norteRex.renvefenButton.MenuClickEventArgs) Handles MyButton.MenuClick
        ' Keys not listed here are ignored.
        Select Case e.Key
            Case "mnuFeatures"
                ShowFeatureList()
            Case "mnuHelp"
                ShowHelp()
            Case "mnuOrder"
                GoShop()
        End Select
    End Sub

    Private Sub ShowFeatureList()
        ' The read-me file is found three folders above the startup path, and Process.Start opens
        ' it with its associated program.
        Dim Filename As String = Application.StartupPath & "\..\..\..\ReadMe\ReadMe.htm"
        Try
            System.Diagnostics.Process.Start(Filename)
        Catch ex As Exception
            MsgBox("Die Datei ReadMe.htm konnte nicht gefunden werden!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub ShowHelp()
        Dim Filename As String = Application.StartupPath & "\..\..\..\renvefen.Command.chm"
        Try
            System.Diagnostics.Process.Start(Filename)
        Catch ex As Exception
            MsgBox("Die Datei renvefen.Command.chm konnte nicht gefunden werden!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub GoShop()
        System.Diagnostics.Process.Start("http://www.vendor.example/shop/go.php?id=20006&art=NET.11")
    End Sub

End Class
