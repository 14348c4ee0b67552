' Builds the card designer's live preview, lists installed printers, loads or clears the logo and
' signature images, and saves the layout rows. Nearly every editor's change handler calls viw only
' while vi is checked, and viw recomputes every preview control from the editors' millimetre
' values in one pass. Each position and size is multiplied by mli_to_pixl and offset by the card
' margins. save_par writes the rows bound under "bar" in DS_bar through a command builder, and is
' called before printing and before closing.
Imports System.Drawing.Printing
Partial Public Class CardDisgn
    Inherits System.Windows.Forms.Form

    Sub p_list()
        ' Any exception while reading the printer list shows a message and closes Conn; items
        ' added before the failure stay in the list.
        Try
            Dim s As String
            ' InstalledPrinters yields printer names as strings. A second call appends them again,
            ' because the list is never cleared.
            For Each s In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                CardPrinter.Items.Add(s)
            Next
        Catch ex As Exception
            msgbox_f0("يجب تحديد طابعة إفتراضة في الويندوز لقرائة الطابعات ")
            Conn.Close()
        End Try
        ' Runs after both the normal and the failed path, so the first printer is preselected
        ' whenever at least one name was added.
        If CardPrinter.Items.Count > 0 Then CardPrinter.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Saves the layout in three passes over copies of the changed rows: updates, then inserts,
    ''' then deletes. Marks DS_bar clean only after all three succeed.
    ''' </summary>
    Sub save_par()
        Dim DSadd As New DataSet
        Dim DStrue As New DataSet
        ' SqlCommandBuilder derives the insert, update and delete commands from the select text in
        ' SQLstr_EmploCardDi, so that query must return the table's key column.
        Dim DAempl As New SqlClient.SqlDataAdapter(SQLstr_EmploCardDi, Conn)
        Dim CMDBempl As New SqlClient.SqlCommandBuilder(DAempl)
        ' Commits any edit still open on the current "bar" row. Without this, a value typed but
        ' not yet left would not count toward HasChanges.
        BindingContext(DS_bar, "bar").EndCurrentEdit()
        If DS_bar.HasChanges Then
            DSadd = DS_bar.GetChanges
            ' GetChanges returns Nothing when no row has the requested state, which is why each
            ' pass is guarded.
            DStrue = DSadd.GetChanges(DataRowState.Modified)
            If Not DStrue Is Nothing Then DAempl.Update(DStrue.Tables(0))
            DStrue = DSadd.GetChanges(DataRowState.Added)
            If Not DStrue Is Nothing Then DAempl.Update(DStrue.Tables(0))
            DStrue = DSadd.GetChanges(DataRowState.Deleted)
            If Not DStrue Is Nothing Then DAempl.Update(DStrue.Tables(0))
            ' The updates ran on copies, so the rows in DS_bar itself keep their changed state
            ' until this call. Skipping it would resend the same changes on the next save. If an
            ' Update throws, this line is never reached.
            DS_bar.AcceptChanges()
        End If
    End Sub

    Private Sub Button17_Click_1(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        ' Saves before the print form is shown, so the stored rows match the designer at that
        ' moment.
        save_par()
        print_Card.Show()
    End Sub

    Private Sub bar_wide_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CardWidth.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    ''' <summary>
    ''' Recomputes every preview element from the editors. On Error Resume Next means a failing
    ''' assignment is skipped and the rest still run. For example, a font size of zero makes New
    ''' Font throw, and that element keeps its previous font.
    ''' </summary>
    Sub viw()
        On Error Resume Next
        Call butons()
        ' Int truncates the product before it becomes a pixel size. With a factor of 3.78, a width
        ' of 85.6 gives 323.568, which truncates to 323.
        Card_pan.Width = Int(CardWidth.EditValue * mli_to_pixl)
        Card_pan.Height = Int(CardHight.EditValue * mli_to_pixl)
        LogoPicV.Visible = LogoView.Checked
        LogoPicV.Height = LogoHight.EditValue * mli_to_pixl
        ' Each element's top is its own offset plus the card's top margin, so raising the top
        ' margin moves every element down by the same amount.
        LogoPicV.Top = LogoTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        ' Each term is rounded separately by CInt, which rounds halves to even. With a factor of
        ' 4, a width of 50, a left margin of 3.1 and a right margin of 2 give 200 - 12 - 8 = 180,
        ' since 12.4 rounds to 12. The picture always starts at the left margin and narrows by
        ' both margins.
        LogoPicV.Width = CInt(LogoWidth.EditValue * mli_to_pixl) - CInt(CardLeftMerg.EditValue * mli_to_pixl) - CInt(CardRightMerg.EditValue * mli_to_pixl)
        LogoPicV.Left = CardLeftMerg.EditValue * mli_to_pixl
        ' Maps the four picture-sizing choices in the combo text to PictureBox size modes. Any
        ' other text leaves the current mode unchanged.
        Select Case LogoZoom.Text
            Case "بدون"
                LogoPicV.SizeMode = PictureBoxSizeMode.Normal
            Case "توسيط"
                LogoPicV.SizeMode = PictureBoxSizeMode.CenterImage
            Case "تمدد"
                LogoPicV.SizeMode = PictureBoxSizeMode.StretchImage
            Case "زوم"
                LogoPicV.SizeMode = PictureBoxSizeMode.Zoom
        End Select
        EmploPhotoV.Visible = EmploPhotoView.Checked
        EmploPhotoV.Height = EmploPhotoHight.EditValue * mli_to_pixl
        EmploPhotoV.Top = EmploPhotoTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        EmploPhotoV.Width = CInt(EmploPhotoWidth.EditValue * mli_to_pixl) - CInt(CardLeftMerg.EditValue * mli_to_pixl) - CInt(CardRightMerg.EditValue * mli_to_pixl)
        EmploPhotoV.Left = CardLeftMerg.EditValue * mli_to_pixl
        Select Case EmploPhotoZoom.Text
            Case "بدون"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.Normal
            Case "توسيط"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.CenterImage
            Case "تمدد"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.StretchImage
            Case "زوم"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.Zoom
        End Select
        SignPicV.Visible = SignView.Checked
        SignPicV.Height = SignHight.EditValue * mli_to_pixl
        SignPicV.Top = SignTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        SignPicV.Width = CInt(SignWidth.EditValue * mli_to_pixl) - CInt(CardLeftMerg.EditValue * mli_to_pixl) - CInt(CardRightMerg.EditValue * mli_to_pixl)
        SignPicV.Left = CardLeftMerg.EditValue * mli_to_pixl
        Select Case SignZoom.Text
            Case "بدون"
                SignPicV.SizeMode = PictureBoxSizeMode.Normal
            Case "توسيط"
                SignPicV.SizeMode = PictureBoxSizeMode.CenterImage
            Case "تمدد"
                SignPicV.SizeMode = PictureBoxSizeMode.StretchImage
            Case "زوم"
                SignPicV.SizeMode = PictureBoxSizeMode.Zoom
        End Select
        MemoV.Visible = MemoView.Checked
        MemoV.Top = MemoTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        ' Unlike the pictures, the whole expression is computed as a Double and converted only on
        ' assignment, so rounding happens once rather than per term.
        MemoV.Width = MemoWidth.EditValue * mli_to_pixl - CardRightMerg.EditValue * mli_to_pixl - CardLeftMerg.EditValue * mli_to_pixl
        ' boldstrMemo supplies the FontStyle. If the family name is not installed, GDI+
        ' substitutes a default family instead of failing.
        MemoV.Font = New Font(MemoFont.Text, MemoSize.EditValue, boldstrMemo)
        MemoV.Height = MemoHight.EditValue * mli_to_pixl
        MemoV.Left = CardLeftMerg.EditValue * mli_to_pixl
        ' The colour editor's value is assigned directly, so it must hold a Color. Any other value
        ' fails, and that line is skipped.
        MemoV.ForeColor = MemoColor.EditValue

        EmploNameV.Visible = EmploNameView.Checked
        EmploNameV.Top = EmploNameTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        EmploNameV.Width = EmploNameWidth.EditValue * mli_to_pixl - CardRightMerg.EditValue * mli_to_pixl - CardLeftMerg.EditValue * mli_to_pixl
        EmploNameV.Font = New Font(EmploNameFont.Text, EmploNameSize.EditValue, boldstrEmploName)
        EmploNameV.Height = EmploNameHight.EditValue * mli_to_pixl
        EmploNameV.Left = CardLeftMerg.EditValue * mli_to_pixl
        EmploNameV.ForeColor = EmploNameColor.EditValue

        EmploJobV.Visible = EmploJobView.Checked
        EmploJobV.Top = EmploJobTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        EmploJobV.Width = EmploJobWidth.EditValue * mli_to_pixl - CardRightMerg.EditValue * mli_to_pixl - CardLeftMerg.EditValue * mli_to_pixl
        EmploJobV.Font = New Font(EmploJobFont.Text, EmploJobSize.EditValue, boldstrEmploJob)
        EmploJobV.Height = EmploJobHight.EditValue * mli_to_pixl
        EmploJobV.Left = CardLeftMerg.EditValue * mli_to_pixl
        EmploJobV.ForeColor = EmploJobColor.EditValue

        IDV.Visible = IDView.Checked
        IDV.Top = IDTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        IDV.Width = IDWidth.EditValue * mli_to_pixl - CardRightMerg.EditValue * mli_to_pixl - CardLeftMerg.EditValue * mli_to_pixl
        IDV.Font = New Font(IDFont.Text, IDSize.EditValue, boldstrID)
        IDV.Height = IDHight.EditValue * mli_to_pixl
        IDV.Left = CardLeftMerg.EditValue * mli_to_pixl
        IDV.ForeColor = IDColor.EditValue

        GIDV.Visible = GIDView.Checked
        GIDV.Top = GIDTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        GIDV.Width = GIDWidth.EditValue * mli_to_pixl - CardRightMerg.EditValue * mli_to_pixl - CardLeftMerg.EditValue * mli_to_pixl
        GIDV.Font = New Font(GIDFont.Text, GIDSize.EditValue, boldstrGID)
        GIDV.Height = GIDHight.EditValue * mli_to_pixl
        GIDV.Left = CardLeftMerg.EditValue * mli_to_pixl
        GIDV.ForeColor = GIDColor.EditValue

        SignNameV.Visible = SignNameView.Checked
        ' Of all the text elements, only the signature label takes its text here. The others keep
        ' whatever text they already show.
        SignNameV.Text = CardSignText.Text
        SignNameV.Top = SignNameTop.EditValue * mli_to_pixl + CardTopMerg.EditValue * mli_to_pixl
        SignNameV.Width = SignNameWidth.EditValue * mli_to_pixl - CardRightMerg.EditValue * mli_to_pixl - CardLeftMerg.EditValue * mli_to_pixl
        SignNameV.Font = New Font(SignNameFont.Text, SignNameSize.EditValue, boldstrSignName)
        SignNameV.Height = SignNameHight.EditValue * mli_to_pixl
        SignNameV.Left = CardLeftMerg.EditValue * mli_to_pixl
        SignNameV.ForeColor = SignNameColor.EditValue
    End Sub

    Private Sub bar_hight_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CardHight.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    ''' <summary>
    ''' Picks an image file for the logo and shows it in both the settings box and the preview box.
    ''' </summary>
    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        On Error Resume Next
        ofd.Filter = "Image Files (*.jpg) | *.jpg|BMP Files (*.bmp)|*.bmp|AllFiles (*.*)|*.*"
        ofd.FilterIndex = 1
        ofd.Title = "اختر الصورة المناسبة"
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True
        ofd.ValidateNames = True
        ofd.DereferenceLinks = True
        ofd.InitialDirectory = "C:\"
        ofd.RestoreDirectory = True
        ' The dialog's result is not checked. Under On Error Resume Next, a cancelled dialog
        ' leaves FileName as it was, and loading an empty name throws and is skipped.
        ofd.ShowDialog()
        LogoText.Text = ofd.FileName
        Dim oldLogo As Image = LogoPic.Image
        Dim oldLogoV As Image = LogoPicV.Image
        ' Two separate loads give each box its own Image object, so disposing one never affects
        ' the other.
        LogoPic.Image = Image.FromFile(LogoText.Text)
        LogoPicV.Image = Image.FromFile(LogoText.Text)
        ' If FromFile threw, the box still holds the old image, and the identity test stops it
        ' from being disposed while it is still displayed.
        If oldLogo IsNot Nothing AndAlso oldLogo IsNot LogoPic.Image Then oldLogo.Dispose()
        If oldLogoV IsNot Nothing AndAlso oldLogoV IsNot LogoPicV.Image Then oldLogoV.Dispose()
        ' Pushes the new image into the bound data row so save_par sees it as a change. Assigning
        ' Image in code does not update the binding by itself.
        LogoPic.DataBindings("Image").WriteValue()
        If vi.Checked = True Then Call viw()
    End Sub

    ''' <summary>
    ''' Clears the logo: disposes both images before releasing them, then writes Nothing back to the
    ''' bound row.
    ''' </summary>
    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        LogoText.Text = ""
        If LogoPic.Image IsNot Nothing Then LogoPic.Image.Dispose()
        LogoPic.Image = Nothing
        If LogoPicV.Image IsNot Nothing Then LogoPicV.Image.Dispose()
        LogoPicV.Image = Nothing
        LogoPic.DataBindings("Image").WriteValue()
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub Pic_top_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles LogoTop.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub Pic_hight_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles LogoHight.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub Pic_wide_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles LogoWidth.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub r_marg_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CardRightMerg.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub top_marg_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CardTopMerg.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub left_marg_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles CardLeftMerg.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub size1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles MemoSize.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub top1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles MemoTop.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub hi_1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles MemoHight.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub top2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploNameTop.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub font2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub font3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub font4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub size2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploNameSize.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub size3_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploJobSize.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub size4_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SignNameSize.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub top3_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploJobTop.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub top4_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SignNameTop.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub hi_2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploNameHight.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub hi_3_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploJobHight.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub hi_4_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SignNameHight.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub bold2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles EmploNameBold.CheckedChanged
        ' Bold handlers call butons even when the preview is off. The later viw call runs butons
        ' again before building fonts.
        Call butons()
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub bold3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles EmploJobBold.CheckedChanged
        Call butons()
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub bold4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SignNameBold.CheckedChanged
        Call butons()
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub wid1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles MemoWidth.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub wid2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploNameWidth.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub wid3_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles EmploJobWidth.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub wid4_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SignNameWidth.EditValueChanged
        If vi.Checked = True Then Call viw()
    End Sub

    ''' <summary>
    ''' Has an empty body, so calling it has no effect.
    ''' </summary>
    Sub lo_img()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Saves before closing. If save_par throws, the exception leaves the handler and Close is
        ' never reached.
        save_par()
        Me.Close()
    End Sub

    Private Sub Check4_2_CheckedChanged(sender As Object, e As EventArgs)
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub Check4_3_CheckedChanged(sender As Object, e As EventArgs)
        If vi.Checked = True Then Call viw()
    End Sub

    ''' <summary>
    ''' Same flow as the logo picker, applied to the signature boxes and the SignText path.
    ''' </summary>
    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        ofd.Filter = "Image Files (*.jpg) | *.jpg|BMP Files (*.bmp)|*.bmp|AllFiles (*.*)|*.*"
        ofd.FilterIndex = 1
        ofd.Title = "اختر الصورة المناسبة"
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True
        ofd.ValidateNames = True
        ofd.DereferenceLinks = True
        ofd.InitialDirectory = "C:\"
        ofd.RestoreDirectory = True
        ofd.ShowDialog()
        SignText.Text = ofd.FileName
        Dim oldSign As Image = SignPic.Image
        Dim oldSignV As Image = SignPicV.Image
        SignPic.Image = Image.FromFile(SignText.Text)
        SignPicV.Image = Image.FromFile(SignText.Text)
        ' The old signature images are disposed only when a new image actually replaced them.
        If oldSign IsNot Nothing AndAlso oldSign IsNot SignPic.Image Then oldSign.Dispose()
        If oldSignV IsNot Nothing AndAlso oldSignV IsNot SignPicV.Image Then oldSignV.Dispose()
        SignPic.DataBindings("Image").WriteValue()
        If vi.Checked = True Then Call viw()
    End Sub

    ''' <summary>
    ''' Clears the signature the same way the logo is cleared, including writing Nothing to the
    ''' bound row.
    ''' </summary>
    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        SignText.Text = ""
        If SignPic.Image IsNot Nothing Then SignPic.Image.Dispose()
        SignPic.Image = Nothing
        If SignPicV.Image IsNot Nothing Then SignPicV.Image.Dispose()
        SignPicV.Image = Nothing
        SignPic.DataBindings("Image").WriteValue()
        If vi.Checked = True Then Call viw()
    End Sub

    Private Sub SignZoom_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        If vi.Checked = True Then Call viw()
    End Sub

End Class
