' Loads the card layout settings from the EmploCardDi table into a one-table dataset and binds
' each size, position, font, color, visibility and image editor on the form to a column of that
' table, so the editors show and edit its current row. The expected load order is fill_font, then
' p_list, then open_bar, so the six font pickers are set to owner drawing and filled with every
' installed font family before their Text is bound to the stored font names. butons reads the six
' bold check boxes and turns each into a FontStyle kept in a class-level field. DS_bar and the
' boldstr fields are shared with the rest of the partial class.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient

Partial Public Class CardDisgn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must run once per form instance. The dataset can be refilled, but adding a second binding
    ''' for a control property that is already bound throws an ArgumentException, so a repeat call
    ''' fails at the first DataBindings.Add.
    ''' </summary>
    Sub open_bar()
        SQLstr_EmploCardDi = "SELECT * FROM EmploCardDi"
        Dim da_bar As New SqlDataAdapter(SQLstr_EmploCardDi, Conn)
        ' Clearing first stops a refill from merging with rows left from an earlier load. Fill
        ' names the result table "bar", which is the prefix every binding path below uses.
        DS_bar.Clear()
        da_bar.Fill(DS_bar, "bar")
        ' Each "bar.Column" path binds to the current row of table bar through the form's
        ' BindingContext, so after a fresh fill the editors show the first row, and with an empty
        ' table they get no value. Numeric and color editors bind EditValue, text and font pickers
        ' bind Text, and toggles bind Checked.
        CardWidth.DataBindings.Add("EditValue", DS_bar, "bar.CardWidth")
        CardHight.DataBindings.Add("EditValue", DS_bar, "bar.CardHight")
        CardTopMerg.DataBindings.Add("EditValue", DS_bar, "bar.CardTopMerg")
        CardLeftMerg.DataBindings.Add("EditValue", DS_bar, "bar.CardLeftMerg")
        CardRightMerg.DataBindings.Add("EditValue", DS_bar, "bar.CardRightMerg")
        CardPrinter.DataBindings.Add("Text", DS_bar, "bar.CardPrinter")
        CardSignText.DataBindings.Add("Text", DS_bar, "bar.CardSignText")
        LogoView.DataBindings.Add("Checked", DS_bar, "bar.LogoView")
        ' The True argument turns on formatting, so the binding converts the stored Logo value
        ' before it reaches the Image property. LogoPic and LogoPicV share one column and both
        ' follow the same current row.
        LogoPic.DataBindings.Add("Image", DS_bar, "bar.Logo", True)
        LogoPicV.DataBindings.Add("Image", DS_bar, "bar.Logo", True)
        LogoZoom.DataBindings.Add("Text", DS_bar, "bar.LogoZoom")
        LogoTop.DataBindings.Add("EditValue", DS_bar, "bar.LogoTop")
        LogoHight.DataBindings.Add("EditValue", DS_bar, "bar.LogoHight")
        LogoWidth.DataBindings.Add("EditValue", DS_bar, "bar.LogoWidth")
        EmploPhotoView.DataBindings.Add("Checked", DS_bar, "bar.EmploPhotoView")
        EmploPhotoZoom.DataBindings.Add("Text", DS_bar, "bar.EmploPhotoZoom")
        EmploPhotoTop.DataBindings.Add("EditValue", DS_bar, "bar.EmploPhotoTop")
        EmploPhotoHight.DataBindings.Add("EditValue", DS_bar, "bar.EmploPhotoHight")
        EmploPhotoWidth.DataBindings.Add("EditValue", DS_bar, "bar.EmploPhotoWidth")
        SignView.DataBindings.Add("Checked", DS_bar, "bar.SignView")
        ' Sign is bound the same way as Logo: one column feeds two picture boxes, with formatting
        ' on for the conversion to Image.
        SignPic.DataBindings.Add("Image", DS_bar, "bar.Sign", True)
        SignPicV.DataBindings.Add("Image", DS_bar, "bar.Sign", True)
        SignZoom.DataBindings.Add("Text", DS_bar, "bar.SignZoom")
        SignTop.DataBindings.Add("EditValue", DS_bar, "bar.SignTop")
        SignHight.DataBindings.Add("EditValue", DS_bar, "bar.SignHight")
        SignWidth.DataBindings.Add("EditValue", DS_bar, "bar.SignWidth")
        MemoView.DataBindings.Add("Checked", DS_bar, "bar.MemoView")
        MemoFont.DataBindings.Add("Text", DS_bar, "bar.MemoFont")
        MemoColor.DataBindings.Add("EditValue", DS_bar, "bar.MemoColor")
        MemoTop.DataBindings.Add("EditValue", DS_bar, "bar.MemoTop")
        MemoHight.DataBindings.Add("EditValue", DS_bar, "bar.MemoHight")
        MemoWidth.DataBindings.Add("EditValue", DS_bar, "bar.MemoWidth")
        MemoSize.DataBindings.Add("EditValue", DS_bar, "bar.MemoSize")
        MemoBold.DataBindings.Add("Checked", DS_bar, "bar.MemoBold")
        EmploNameView.DataBindings.Add("Checked", DS_bar, "bar.EmploNameView")
        EmploNameFont.DataBindings.Add("Text", DS_bar, "bar.EmploNameFont")
        EmploNameColor.DataBindings.Add("EditValue", DS_bar, "bar.EmploNameColor")
        EmploNameTop.DataBindings.Add("EditValue", DS_bar, "bar.EmploNameTop")
        EmploNameHight.DataBindings.Add("EditValue", DS_bar, "bar.EmploNameHight")
        EmploNameWidth.DataBindings.Add("EditValue", DS_bar, "bar.EmploNameWidth")
        EmploNameSize.DataBindings.Add("EditValue", DS_bar, "bar.EmploNameSize")
        EmploNameBold.DataBindings.Add("Checked", DS_bar, "bar.EmploNameBold")
        EmploJobView.DataBindings.Add("Checked", DS_bar, "bar.EmploJobView")
        EmploJobFont.DataBindings.Add("Text", DS_bar, "bar.EmploJobFont")
        EmploJobColor.DataBindings.Add("EditValue", DS_bar, "bar.EmploJobColor")
        EmploJobTop.DataBindings.Add("EditValue", DS_bar, "bar.EmploJobTop")
        EmploJobHight.DataBindings.Add("EditValue", DS_bar, "bar.EmploJobHight")
        EmploJobWidth.DataBindings.Add("EditValue", DS_bar, "bar.EmploJobWidth")
        EmploJobSize.DataBindings.Add("EditValue", DS_bar, "bar.EmploJobSize")
        EmploJobBold.DataBindings.Add("Checked", DS_bar, "bar.EmploJobBold")
        SignNameView.DataBindings.Add("Checked", DS_bar, "bar.SignNameView")
        SignNameFont.DataBindings.Add("Text", DS_bar, "bar.SignNameFont")
        SignNameColor.DataBindings.Add("EditValue", DS_bar, "bar.SignNameColor")
        SignNameTop.DataBindings.Add("EditValue", DS_bar, "bar.SignNameTop")
        SignNameHight.DataBindings.Add("EditValue", DS_bar, "bar.SignNameHight")
        SignNameWidth.DataBindings.Add("EditValue", DS_bar, "bar.SignNameWidth")
        SignNameSize.DataBindings.Add("EditValue", DS_bar, "bar.SignNameSize")
        SignNameBold.DataBindings.Add("Checked", DS_bar, "bar.SignNameBold")
        IDView.DataBindings.Add("Checked", DS_bar, "bar.IDView")
        IDFont.DataBindings.Add("Text", DS_bar, "bar.IDFont")
        IDColor.DataBindings.Add("EditValue", DS_bar, "bar.IDColor")
        IDTop.DataBindings.Add("EditValue", DS_bar, "bar.IDTop")
        IDHight.DataBindings.Add("EditValue", DS_bar, "bar.IDHight")
        IDWidth.DataBindings.Add("EditValue", DS_bar, "bar.IDWidth")
        IDSize.DataBindings.Add("EditValue", DS_bar, "bar.IDSize")
        IDBold.DataBindings.Add("Checked", DS_bar, "bar.IDBold")
        GIDView.DataBindings.Add("Checked", DS_bar, "bar.GIDView")
        GIDFont.DataBindings.Add("Text", DS_bar, "bar.GIDFont")
        GIDColor.DataBindings.Add("EditValue", DS_bar, "bar.GIDColor")
        GIDTop.DataBindings.Add("EditValue", DS_bar, "bar.GIDTop")
        GIDHight.DataBindings.Add("EditValue", DS_bar, "bar.GIDHight")
        GIDWidth.DataBindings.Add("EditValue", DS_bar, "bar.GIDWidth")
        GIDSize.DataBindings.Add("EditValue", DS_bar, "bar.GIDSize")
        GIDBold.DataBindings.Add("Checked", DS_bar, "bar.GIDBold")
        ' The timer starts only after every binding exists, so anything its Tick handler reads
        ' from these editors is already bound.
        Timer1.Enabled = True
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    ''' <summary>
    ''' This has no Handles clause, so it runs only where it is attached to an event or called
    ''' elsewhere. The order matters: the font lists are filled before open_bar binds their Text to
    ''' stored names, and p_list runs between the two.
    ''' </summary>
    Private Sub props_Load(sender As Object, e As EventArgs)
        fill_font()
        p_list()
        open_bar()
        On Error Resume Next
    End Sub

    ''' <summary>
    ''' Each check box yields exactly Bold or Regular, with no other FontStyle flag combined. An
    ''' unchecked box therefore resets its field to Regular rather than keeping an earlier Bold.
    ''' Call this only once the check boxes reflect the current row, because it reads their Checked
    ''' state at call time.
    ''' </summary>
    Sub butons()

        If MemoBold.Checked Then
            boldstrMemo = FontStyle.Bold
        ElseIf Not MemoBold.Checked Then
            boldstrMemo = FontStyle.Regular
        End If

        If EmploNameBold.Checked Then
            boldstrEmploName = FontStyle.Bold
        ElseIf Not EmploNameBold.Checked Then
            boldstrEmploName = FontStyle.Regular
        End If

        If EmploJobBold.Checked Then
            boldstrEmploJob = FontStyle.Bold
        ElseIf Not EmploJobBold.Checked Then
            boldstrEmploJob = FontStyle.Regular
        End If

        If SignNameBold.Checked Then
            boldstrSignName = FontStyle.Bold
        ElseIf Not SignNameBold.Checked Then
            boldstrSignName = FontStyle.Regular
        End If

        If IDBold.Checked Then
            boldstrID = FontStyle.Bold
        ElseIf Not IDBold.Checked Then
            boldstrID = FontStyle.Regular
        End If

        If GIDBold.Checked Then
            boldstrGID = FontStyle.Bold
        ElseIf Not GIDBold.Checked Then
            boldstrGID = FontStyle.Regular
        End If
    End Sub


    ''' <summary>
    ''' Prepares all six font pickers the same way: owner drawing with fixed-height rows, then one
    ''' entry per installed font family in each list.
    ''' </summary>
    Sub fill_font()
        ' With OwnerDrawFixed the combo box paints no item text itself, so item appearance comes
        ' from a DrawItem handler. ItemHeight then fixes every row at 20 pixels.
        MemoFont.DrawMode = DrawMode.OwnerDrawFixed
        MemoFont.Font = New Font("Microsoft Sans Serif, 11.25pt", 11.25)
        MemoFont.ItemHeight = 20

        EmploNameFont.DrawMode = DrawMode.OwnerDrawFixed
        EmploNameFont.Font = New Font("Microsoft Sans Serif, 11.25pt", 11.25)
        EmploNameFont.ItemHeight = 20

        EmploJobFont.DrawMode = DrawMode.OwnerDrawFixed
        EmploJobFont.Font = New Font("Microsoft Sans Serif, 11.25pt", 11.25)
        EmploJobFont.ItemHeight = 20

        SignNameFont.DrawMode = DrawMode.OwnerDrawFixed
        SignNameFont.Font = New Font("Microsoft Sans Serif, 11.25pt", 11.25)
        SignNameFont.ItemHeight = 20

        IDFont.DrawMode = DrawMode.OwnerDrawFixed
        IDFont.Font = New Font("Microsoft Sans Serif, 11.25pt", 11.25)
        IDFont.ItemHeight = 20

        GIDFont.DrawMode = DrawMode.OwnerDrawFixed
        GIDFont.Font = New Font("Microsoft Sans Serif, 11.25pt", 11.25)
        GIDFont.ItemHeight = 20

        Dim fam As FontFamily
        Dim fonts As System.Drawing.Text.InstalledFontCollection = New System.Drawing.Text.InstalledFontCollection()
        Dim familyList As FontFamily() = fonts.Families

        ' One pass adds the same family name to all six lists, so they hold identical entries in
        ' the same order. With N installed families each list gains N items, appended after any
        ' items already present, so a second call would duplicate every name.
        For Each fam In familyList
            MemoFont.Items.Add(fam.Name)
            EmploNameFont.Items.Add(fam.Name)
            EmploJobFont.Items.Add(fam.Name)
            SignNameFont.Items.Add(fam.Name)
            IDFont.Items.Add(fam.Name)
            GIDFont.Items.Add(fam.Name)
        Next
        ' Only the family names, as strings, are kept in the lists, so the collection can be
        ' released once the loop is done.
        fonts.Dispose()
    End Sub
End Class
