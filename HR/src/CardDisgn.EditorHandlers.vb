' Handles edits in the card design form's controls. Every handler except the load, timer and
' DrawItem ones calls viw, and only while vi.Checked is True, so that flag decides whether an edit
' takes effect at once. The load handler clears vi before running fill_font, p_list and open_bar.
' Timer1's first tick then calls viw once, sets vi and stops itself, so control changes made while
' loading do not trigger viw. The bold check boxes run butons before the same gated viw call,
' PlusToTop moves every top-position editor by one shared amount, and the font combo boxes are
' drawn by hand so each family name appears in its own face.
Partial Public Class CardDisgn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like each editor handler below, this does nothing while vi is unchecked, which is how
    ''' CardDisgn_Load leaves it until Timer1 first ticks.
    ''' </summary>
    Private Sub CardSignText_TextChanged(sender As Object, e As EventArgs) Handles CardSignText.TextChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploPhotoZoom_SelectedIndexChanged(sender As Object, e As EventArgs)
        If vi.Checked = True Then viw()
    End Sub
    Private Sub IDFont_SelectedIndexChanged(sender As Object, e As EventArgs)
        If vi.Checked = True Then viw()
    End Sub
    Private Sub GIDFont_SelectedIndexChanged(sender As Object, e As EventArgs)
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' The new size is not passed to viw; the handler only signals that something changed, so viw
    ''' takes no input from here and must read current values itself.
    ''' </summary>
    Private Sub IDSize_EditValueChanged(sender As Object, e As EventArgs) Handles IDSize.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub GIDSize_EditValueChanged(sender As Object, e As EventArgs) Handles GIDSize.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' butons runs before viw and whether or not vi is checked, so its effect happens even while
    ''' loading, when viw is held back.
    ''' </summary>
    Private Sub IDBold_CheckedChanged(sender As Object, e As EventArgs) Handles IDBold.CheckedChanged
        butons()
        If vi.Checked = True Then viw()
    End Sub

    Private Sub GIDBold_CheckedChanged(sender As Object, e As EventArgs) Handles GIDBold.CheckedChanged
        butons()
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' The color pickers share the same gate; changing one while vi is unchecked has no effect here
    ''' until something later calls viw.
    ''' </summary>
    Private Sub MemoColor_EditValueChanged(sender As Object, e As EventArgs) Handles MemoColor.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploNameColor_EditValueChanged(sender As Object, e As EventArgs) Handles EmploNameColor.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploJobColor_EditValueChanged(sender As Object, e As EventArgs) Handles EmploJobColor.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub IDColor_EditValueChanged(sender As Object, e As EventArgs) Handles IDColor.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub GIDColor_EditValueChanged(sender As Object, e As EventArgs) Handles GIDColor.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub SignNameColor_EditValueChanged(sender As Object, e As EventArgs) Handles SignNameColor.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    ''' <summary>
    ''' Top-position editors fire both on direct edits and when PlusToTop_EditValueChanged shifts
    ''' them by its delta.
    ''' </summary>
    Private Sub EmploPhotoTop_EditValueChanged(sender As Object, e As EventArgs) Handles EmploPhotoTop.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub IDTop_EditValueChanged(sender As Object, e As EventArgs) Handles IDTop.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub GIDTop_EditValueChanged(sender As Object, e As EventArgs) Handles GIDTop.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub SignTop_EditValueChanged(sender As Object, e As EventArgs) Handles SignTop.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    ''' <summary>
    ''' This shifts every element by the change from PlusToTop's last value, kept in PlusToTopLast.
    ''' For example, if LogoTop is 20 and PlusToTop goes from 5 to 8, LogoTop becomes 23. If PlusToTop
    ''' then goes back to 5, LogoTop is 20 again.
    ''' </summary>
    Dim PlusToTopLast As Decimal
    Private Sub PlusToTop_EditValueChanged(sender As Object, e As EventArgs) Handles PlusToTop.EditValueChanged
        ' EditValue is an Object, so this subtraction relies on late-bound conversion to a number.
        ' added is negative when PlusToTop decreases: going from 8 to 3 gives -5, moving every
        ' element up by 5.
        Dim added = PlusToTop.EditValue - PlusToTopLast
        ' Stored before the shift so the next change is measured from this value; PlusToTopLast
        ' starts at 0, so the very first change is measured from 0.
        PlusToTopLast = PlusToTop.EditValue
        ' Each += raises that editor's own EditValueChanged; for EmploPhotoTop, SignTop, IDTop and
        ' GIDTop the handlers in this class also call viw, so with vi checked viw runs several
        ' times before the final call below.
        LogoTop.EditValue += added
        MemoTop.EditValue += added
        EmploPhotoTop.EditValue += added
        EmploNameTop.EditValue += added
        EmploJobTop.EditValue += added
        SignNameTop.EditValue += added
        SignTop.EditValue += added
        IDTop.EditValue += added
        GIDTop.EditValue += added
        If vi.Checked = True Then viw()
    End Sub
    ''' <summary>
    ''' Height and width editors for the photo, the two ID fields and the sign follow the same gated
    ''' pattern as the position editors.
    ''' </summary>
    Private Sub EmploPhotoHight_EditValueChanged(sender As Object, e As EventArgs) Handles EmploPhotoHight.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub IDHight_EditValueChanged(sender As Object, e As EventArgs) Handles IDHight.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub GIDHight_EditValueChanged(sender As Object, e As EventArgs) Handles GIDHight.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub SignHight_EditValueChanged(sender As Object, e As EventArgs) Handles SignHight.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploPhotoWidth_EditValueChanged(sender As Object, e As EventArgs) Handles EmploPhotoWidth.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub IDWidth_EditValueChanged(sender As Object, e As EventArgs) Handles IDWidth.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub GIDWidth_EditValueChanged(sender As Object, e As EventArgs) Handles GIDWidth.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub SignWidth_EditValueChanged(sender As Object, e As EventArgs) Handles SignWidth.EditValueChanged
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' The visibility check boxes change nothing here beyond the gated viw call.
    ''' </summary>
    Private Sub LogoView_CheckedChanged(sender As Object, e As EventArgs) Handles LogoView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub MemoView_CheckedChanged(sender As Object, e As EventArgs) Handles MemoView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploPhotoView_CheckedChanged(sender As Object, e As EventArgs) Handles EmploPhotoView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploNameView_CheckedChanged(sender As Object, e As EventArgs) Handles EmploNameView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub EmploJobView_CheckedChanged(sender As Object, e As EventArgs) Handles EmploJobView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub IDView_CheckedChanged(sender As Object, e As EventArgs) Handles IDView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub GIDView_CheckedChanged(sender As Object, e As EventArgs) Handles GIDView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub SignNameView_CheckedChanged(sender As Object, e As EventArgs) Handles SignNameView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    Private Sub SignView_CheckedChanged(sender As Object, e As EventArgs) Handles SignView.CheckedChanged
        If vi.Checked = True Then viw()
    End Sub
    ''' <summary>
    ''' Owner-draw handler that paints each list entry as the family's name written in that family,
    ''' so the user sees what a font looks like before choosing it.
    ''' </summary>
    Private Sub MemoFont_DrawItem(sender As Object,
 e As DrawItemEventArgs) Handles MemoFont.DrawItem

        ' Draw the background and focus rectangle.
        e.DrawBackground()
        ' Only the item holding keyboard focus gets the dotted focus rectangle; DrawBackground has
        ' already painted the normal or selected background.
        If (e.State And DrawItemState.Focus) <> 0 Then _
           e.DrawFocusRectangle()

        ' Create a local brush.
        Dim local_brush As Brush = Nothing
        ' The Finally frees the brush even when a step below throws; the exception itself still
        ' reaches the caller.
        Try
            ' Find the item's text color.
            local_brush = New SolidBrush(e.ForeColor)

            ' Draw the text in the font.
            Dim font_name As String = CStr(MemoFont.Items(e.Index))

            ' New FontFamily looks the text up among installed fonts, and a name that matches none
            ' raises ArgumentException, which leaves through the Finally below.
            Dim font_family As New FontFamily(font_name)
            Dim new_font As Font
            ' Tries Regular, then Bold, then Italic and uses the first style the family supports,
            ' so a family offering only Bold is still drawn in that family at 14 points.
            If font_family.IsStyleAvailable(FontStyle.Regular) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Regular)
            ElseIf font_family.IsStyleAvailable(FontStyle.Bold) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Bold)
            ElseIf font_family.IsStyleAvailable(FontStyle.Italic) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Italic)
            End If

            ' The layout rectangle e.Bounds wraps and clips the text, so a 14-point name taller
            ' than the item height is cut off at the item's edge.
            e.Graphics.DrawString(font_name, new_font,
                local_brush, e.Bounds)
            ' A new Font and FontFamily are made for every item drawn, so they are released here
            ' each time to free their GDI+ handles; the Font goes first because it was built from
            ' the family.
            new_font.Dispose()
            font_family.Dispose()

        Finally
            ' Dispose of the local brush.
            If local_brush IsNot Nothing Then local_brush.Dispose()
            local_brush = Nothing
        End Try
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        If vi.Checked = True Then viw()
    End Sub
    Private Sub LogoZoom_SelectedValueChanged(sender As Object, e As EventArgs) Handles LogoZoom.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' The owner drawing above only affects how MemoFont's entries look; a selection change is
    ''' gated like every other editor.
    ''' </summary>
    Private Sub MemoFont_SelectedValueChanged(sender As Object, e As EventArgs) Handles MemoFont.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub EmploPhotoZoom_SelectedValueChanged(sender As Object, e As EventArgs) Handles EmploPhotoZoom.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub EmploNameFont_SelectedValueChanged(sender As Object, e As EventArgs) Handles EmploNameFont.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub EmploJobFont_SelectedValueChanged(sender As Object, e As EventArgs) Handles EmploJobFont.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub IDFont_SelectedValueChanged(sender As Object, e As EventArgs) Handles IDFont.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub GIDFont_SelectedValueChanged(sender As Object, e As EventArgs) Handles GIDFont.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    Private Sub SignNameFont_SelectedValueChanged(sender As Object, e As EventArgs) Handles SignNameFont.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' SignZoom, like LogoZoom and EmploPhotoZoom, reacts to SelectedValueChanged, which fires when
    ''' the chosen entry changes.
    ''' </summary>
    Private Sub SignZoom_SelectedValueChanged(sender As Object, e As EventArgs) Handles SignZoom.SelectedValueChanged
        If vi.Checked = True Then viw()
    End Sub

    ''' <summary>
    ''' vi is cleared first so that any control changes made by fill_font, p_list and open_bar do
    ''' not call viw; the form stays in that state until Timer1 ticks.
    ''' </summary>
    Private Sub CardDisgn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vi.Checked = False
        fill_font()
        p_list()
        open_bar()
        On Error Resume Next
    End Sub
    ''' <summary>
    ''' viw is called directly, before vi is set, so this call does not depend on the gate and sees
    ''' whatever loading left in the controls.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        viw()
        ' From here on every edit handler in this class calls viw.
        vi.Checked = True
        ' 0 converts to False, stopping the timer so this start-up step happens only on the first
        ' tick.
        Timer1.Enabled = 0
    End Sub

    ''' <summary>
    ''' Same drawing as MemoFont_DrawItem, taking the family name from EmploNameFont.Items instead.
    ''' </summary>
    Private Sub EmploNameFont_DrawItem(sender As Object, e As DrawItemEventArgs) Handles EmploNameFont.DrawItem
        ' Draw the background and focus rectangle.
        e.DrawBackground()
        If (e.State And DrawItemState.Focus) <> 0 Then _
           e.DrawFocusRectangle()

        ' Create a local brush.
        Dim local_brush As Brush = Nothing
        Try
            ' Find the item's text color.
            local_brush = New SolidBrush(e.ForeColor)

            ' Draw the text in the font.
            Dim font_name As String = CStr(EmploNameFont.Items(e.Index))

            ' Each DrawItem copy builds a FontFamily from the list text, so every entry in these
            ' combo boxes must be an installed family name for it to draw.
            Dim font_family As New FontFamily(font_name)
            Dim new_font As Font
            If font_family.IsStyleAvailable(FontStyle.Regular) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Regular)
            ElseIf font_family.IsStyleAvailable(FontStyle.Bold) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Bold)
            ElseIf font_family.IsStyleAvailable(FontStyle.Italic) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Italic)
            End If

            e.Graphics.DrawString(font_name, new_font,
                local_brush, e.Bounds)
            new_font.Dispose()
            font_family.Dispose()

        Finally
            ' Dispose of the local brush.
            If local_brush IsNot Nothing Then local_brush.Dispose()
            local_brush = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Same drawing as MemoFont_DrawItem, reading names from EmploJobFont.Items.
    ''' </summary>
    Private Sub EmploJobFont_DrawItem(sender As Object, e As DrawItemEventArgs) Handles EmploJobFont.DrawItem
        ' Draw the background and focus rectangle.
        e.DrawBackground()
        If (e.State And DrawItemState.Focus) <> 0 Then _
           e.DrawFocusRectangle()

        ' Create a local brush.
        Dim local_brush As Brush = Nothing
        Try
            ' Find the item's text color.
            local_brush = New SolidBrush(e.ForeColor)

            ' Draw the text in the font.
            Dim font_name As String = CStr(EmploJobFont.Items(e.Index))

            Dim font_family As New FontFamily(font_name)
            Dim new_font As Font
            If font_family.IsStyleAvailable(FontStyle.Regular) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Regular)
            ElseIf font_family.IsStyleAvailable(FontStyle.Bold) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Bold)
            ElseIf font_family.IsStyleAvailable(FontStyle.Italic) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Italic)
            End If

            e.Graphics.DrawString(font_name, new_font,
                local_brush, e.Bounds)
            new_font.Dispose()
            font_family.Dispose()

        Finally
            ' Dispose of the local brush.
            If local_brush IsNot Nothing Then local_brush.Dispose()
            local_brush = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Same drawing as MemoFont_DrawItem, reading names from IDFont.Items; IDFont's selection
    ''' changes are handled by IDFont_SelectedValueChanged.
    ''' </summary>
    Private Sub IDFont_DrawItem(sender As Object, e As DrawItemEventArgs) Handles IDFont.DrawItem
        ' Draw the background and focus rectangle.
        e.DrawBackground()
        If (e.State And DrawItemState.Focus) <> 0 Then _
           e.DrawFocusRectangle()

        ' Create a local brush.
        Dim local_brush As Brush = Nothing
        Try
            ' Find the item's text color.
            local_brush = New SolidBrush(e.ForeColor)

            ' Draw the text in the font.
            Dim font_name As String = CStr(IDFont.Items(e.Index))

            Dim font_family As New FontFamily(font_name)
            Dim new_font As Font
            If font_family.IsStyleAvailable(FontStyle.Regular) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Regular)
            ElseIf font_family.IsStyleAvailable(FontStyle.Bold) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Bold)
            ElseIf font_family.IsStyleAvailable(FontStyle.Italic) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Italic)
            End If

            e.Graphics.DrawString(font_name, new_font,
                local_brush, e.Bounds)
            new_font.Dispose()
            font_family.Dispose()

        Finally
            ' Dispose of the local brush.
            If local_brush IsNot Nothing Then local_brush.Dispose()
            local_brush = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Same drawing as MemoFont_DrawItem, reading names from GIDFont.Items.
    ''' </summary>
    Private Sub GIDFont_DrawItem(sender As Object, e As DrawItemEventArgs) Handles GIDFont.DrawItem
        ' Draw the background and focus rectangle.
        e.DrawBackground()
        If (e.State And DrawItemState.Focus) <> 0 Then _
           e.DrawFocusRectangle()

        ' Create a local brush.
        Dim local_brush As Brush = Nothing
        Try
            ' Find the item's text color.
            local_brush = New SolidBrush(e.ForeColor)

            ' Draw the text in the font.
            Dim font_name As String = CStr(GIDFont.Items(e.Index))

            Dim font_family As New FontFamily(font_name)
            Dim new_font As Font
            If font_family.IsStyleAvailable(FontStyle.Regular) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Regular)
            ElseIf font_family.IsStyleAvailable(FontStyle.Bold) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Bold)
            ElseIf font_family.IsStyleAvailable(FontStyle.Italic) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Italic)
            End If

            e.Graphics.DrawString(font_name, new_font,
                local_brush, e.Bounds)
            new_font.Dispose()
            font_family.Dispose()

        Finally
            ' Dispose of the local brush.
            If local_brush IsNot Nothing Then local_brush.Dispose()
            local_brush = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Same drawing as MemoFont_DrawItem, reading names from SignNameFont.Items.
    ''' </summary>
    Private Sub SignNameFont_DrawItem(sender As Object, e As DrawItemEventArgs) Handles SignNameFont.DrawItem
        ' Draw the background and focus rectangle.
        e.DrawBackground()
        If (e.State And DrawItemState.Focus) <> 0 Then _
           e.DrawFocusRectangle()

        ' Create a local brush.
        Dim local_brush As Brush = Nothing
        Try
            ' Find the item's text color.
            local_brush = New SolidBrush(e.ForeColor)

            ' Draw the text in the font.
            Dim font_name As String = CStr(SignNameFont.Items(e.Index))

            Dim font_family As New FontFamily(font_name)
            Dim new_font As Font
            If font_family.IsStyleAvailable(FontStyle.Regular) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Regular)
            ElseIf font_family.IsStyleAvailable(FontStyle.Bold) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Bold)
            ElseIf font_family.IsStyleAvailable(FontStyle.Italic) _
               Then
                new_font = New Font(font_family, 14, FontStyle.Italic)
            End If

            e.Graphics.DrawString(font_name, new_font,
                local_brush, e.Bounds)
            new_font.Dispose()
            font_family.Dispose()

        Finally
            ' Dispose of the local brush.
            If local_brush IsNot Nothing Then local_brush.Dispose()
            local_brush = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Handles MemoBold despite its name; like the other bold handlers it runs butons
    ''' unconditionally and then the gated viw.
    ''' </summary>
    Private Sub bold1_CheckedChanged(sender As Object, e As EventArgs) Handles MemoBold.CheckedChanged
        butons()
        If vi.Checked = True Then viw()
    End Sub
End Class
