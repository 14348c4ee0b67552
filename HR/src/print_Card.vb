' Shows an employee card layout on this form and sends the same layout to a DevExpress report for
' printing. On load, open_bar reads the first row of EmploCardDi into the P* fields and then calls
' viw. viw turns those values into the sizes, positions, fonts and colors of the on-screen preview
' controls, scaled by mli_to_pixl, and fills the logo and signature boxes from image columns of
' the same table; p_list then fills the printer list. Button17 repeats the layout on a new Card_p
' report using the stored values unscaled, copies images and texts from the preview controls, and
' opens a print preview. The fields are state shared by these steps, so both the preview and the
' report depend on open_bar having filled them first.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraReports.UI


Public Class print_Card


    Dim DataSet1 As New DataSet
    Dim DSetL As New DataSet
    Dim DS_bar As New DataSet
    Dim DS_prop2 As New DataSet
    ''' <summary>
    ''' Font styles derived by butons from the matching P*Bold flags; they hold the default
    ''' FontStyle value (Regular) until butons runs, and both viw and Button17 pass them into every
    ''' text element's Font.
    ''' </summary>
    Dim boldstrMemo As FontStyle
    Dim boldstrEmploName As FontStyle
    Dim boldstrEmploJob As FontStyle
    Dim boldstrSignName As FontStyle
    Dim boldstrID As FontStyle
    Dim boldstrGID As FontStyle
    Dim boldstr7 As FontStyle

    ''' <summary>
    ''' Card-level settings from EmploCardDi. Width and height size the card; the top margin is
    ''' added to every element's Top, the left margin becomes every element's Left, and the left
    ''' plus right margins are subtracted from every element's Width.
    ''' </summary>
    Dim PCardWidth As Integer
    Dim PCardHight As Integer
    Dim PCardTopMerg As Integer
    Dim PCardLeftMerg As Integer
    Dim PCardRightMerg As Integer
    Dim PCardPrinter As String = ""
    Dim PCardSignText As String = ""

    ''' <summary>
    ''' Each image element (logo, employee photo, signature) has a visibility flag, a sizing mode
    ''' held as one of four Arabic option words, and a top, height and width in the same stored
    ''' units as the card.
    ''' </summary>
    Dim PLogoView As Boolean
    Dim PLogoZoom As String = ""
    Dim PLogoTop As Integer
    Dim PLogoHight As Integer
    Dim PLogoWidth As Integer


    Dim PEmploPhotoView As Boolean
    Dim PEmploPhotoZoom As String = ""
    Dim PEmploPhotoTop As Integer
    Dim PEmploPhotoHight As Integer
    Dim PEmploPhotoWidth As Integer


    Dim PSignView As Boolean
    Dim PSignZoom As String = ""
    Dim PSignTop As Integer
    Dim PSignHight As Integer
    Dim PSignWidth As Integer


    ''' <summary>
    ''' Each text element has a visibility flag, a font family name, a color string that the layout
    ''' code strips of "Color[" and "]" before looking up the name, a top, height and width, a font
    ''' size and a bold flag.
    ''' </summary>
    Dim PMemoView As Boolean
    Dim PMemoFont As String = ""
    Dim PMemoColor As String = ""
    Dim PMemoTop As Integer
    Dim PMemoHight As Integer
    Dim PMemoWidth As Integer
    Dim PMemoSize As Integer
    Dim PMemoBold As Boolean


    Dim PEmploNameView As Boolean
    Dim PEmploNameFont As String = ""
    Dim PEmploNameColor As String = ""
    Dim PEmploNameTop As Integer
    Dim PEmploNameHight As Integer
    Dim PEmploNameWidth As Integer
    Dim PEmploNameSize As Integer
    Dim PEmploNameBold As Boolean


    Dim PEmploJobView As Boolean
    Dim PEmploJobFont As String = ""
    Dim PEmploJobColor As String = ""
    Dim PEmploJobTop As Integer
    Dim PEmploJobHight As Integer
    Dim PEmploJobWidth As Integer
    Dim PEmploJobSize As Integer
    Dim PEmploJobBold As Boolean


    Dim PSignNameView As Boolean
    Dim PSignNameFont As String = ""
    Dim PSignNameColor As String = ""
    Dim PSignNameTop As Integer
    Dim PSignNameHight As Integer
    Dim PSignNameWidth As Integer
    Dim PSignNameSize As Integer
    Dim PSignNameBold As Boolean


    Dim PIDView As Boolean
    Dim PIDFont As String = ""
    Dim PIDColor As String = ""
    Dim PIDTop As Integer
    Dim PIDHight As Integer
    Dim PIDWidth As Integer
    Dim PIDSize As Integer
    Dim PIDBold As Boolean


    Dim PGIDView As Boolean
    Dim PGIDFont As String = ""
    Dim PGIDColor As String = ""
    Dim PGIDTop As Integer
    Dim PGIDHight As Integer
    Dim PGIDWidth As Integer
    Dim PGIDSize As Integer
    Dim PGIDBold As Boolean


    ''' <summary>
    ''' Builds a Card_p report from the loaded settings and the preview's current content, then
    ''' opens its print preview. Values here are the raw stored numbers, not multiplied by
    ''' mli_to_pixl as in viw, so they are taken in the report's own units; a fresh report is
    ''' created on each click.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        Dim Logo As New Card_p

        Logo.PageWidth = Int(PCardWidth)
        Logo.PageHeight = Int(PCardHight)

        Logo.LogoPic.Visible() = PLogoView
        Logo.LogoPic.Height() = PLogoHight
        Logo.LogoPic.Top() = PLogoTop + PCardTopMerg
        ' Example: a stored width of 50 with margins of 3 left and 2 right gives 45, placed at
        ' Left 3, so an element as wide as a 50-wide card spans exactly from the left margin to
        ' the right margin.
        Logo.LogoPic.Width() = PLogoWidth - PCardLeftMerg - PCardRightMerg
        Logo.LogoPic.Left() = PCardLeftMerg

        ' Maps the stored Arabic option word to an image sizing mode; a value matching none of the
        ' four cases leaves the sizing the report control already had. viw matches the same four
        ' words against PictureBoxSizeMode.
        Select Case PLogoZoom
            Case "بدون"
                Logo.LogoPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Normal
            Case "توسيط"
                Logo.LogoPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
            Case "تمدد"
                Logo.LogoPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
            Case "زوم"
                Logo.LogoPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        End Select


        Logo.EmploPhoto.Visible() = PEmploPhotoView
        Logo.EmploPhoto.Height() = PEmploPhotoHight
        Logo.EmploPhoto.Top() = PEmploPhotoTop + PCardTopMerg
        Logo.EmploPhoto.Width() = PEmploPhotoWidth - PCardLeftMerg - PCardRightMerg
        Logo.EmploPhoto.Left() = PCardLeftMerg


        Select Case PEmploPhotoZoom
            Case "بدون"
                Logo.EmploPhoto.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Normal
            Case "توسيط"
                Logo.EmploPhoto.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
            Case "تمدد"
                Logo.EmploPhoto.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
            Case "زوم"
                Logo.EmploPhoto.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        End Select


        Logo.SignPic.Visible() = PSignView
        Logo.SignPic.Height() = PSignHight
        Logo.SignPic.Top() = PSignTop + PCardTopMerg
        Logo.SignPic.Width() = PSignWidth - PCardLeftMerg - PCardRightMerg
        Logo.SignPic.Left() = PCardLeftMerg


        Select Case PSignZoom
            Case "بدون"
                Logo.SignPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Normal
            Case "توسيط"
                Logo.SignPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
            Case "تمدد"
                Logo.SignPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
            Case "زوم"
                Logo.SignPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        End Select


        Logo.Memo.Visible() = PMemoView
        Logo.Memo.Top() = PMemoTop + PCardTopMerg
        Logo.Memo.Width() = PMemoWidth - PCardRightMerg - PCardLeftMerg
        ' The family comes from the name string; GDI+ substitutes a default family for an unknown
        ' name, and a size of zero or less makes the Font constructor throw.
        Logo.Memo.Font = New Font(PMemoFont, PMemoSize, boldstrMemo)
        Logo.Memo.Height() = PMemoHight
        Logo.Memo.Left() = PCardLeftMerg
        ' The stored string is reduced to a bare color name by removing "Color[" and "]", e.g.
        ' "Color[Red]" becomes "Red"; Color.FromName returns a color with all ARGB components zero
        ' for a name it does not know.
        Logo.Memo.ForeColor = Color.FromName(PMemoColor.Replace("Color[", "").Replace("]", ""))

        Logo.EmploName.Visible() = PEmploNameView
        Logo.EmploName.Top() = PEmploNameTop + PCardTopMerg
        Logo.EmploName.Width() = PEmploNameWidth - PCardRightMerg - PCardLeftMerg
        Logo.EmploName.Font = New Font(PEmploNameFont, PEmploNameSize, boldstrEmploName)
        Logo.EmploName.Height() = PEmploNameHight
        Logo.EmploName.Left() = PCardLeftMerg
        Logo.EmploName.ForeColor = Color.FromName(PEmploNameColor.Replace("Color[", "").Replace("]", ""))

        Logo.EmploJob.Visible() = PEmploJobView
        Logo.EmploJob.Top() = PEmploJobTop + PCardTopMerg
        Logo.EmploJob.Width() = PEmploJobWidth - PCardRightMerg - PCardLeftMerg
        Logo.EmploJob.Font = New Font(PEmploJobFont, PEmploJobSize, boldstrEmploJob)
        Logo.EmploJob.Height() = PEmploJobHight
        Logo.EmploJob.Left() = PCardLeftMerg
        Logo.EmploJob.ForeColor = Color.FromName(PEmploJobColor.Replace("Color[", "").Replace("]", ""))

        Logo.ID.Visible() = PIDView
        Logo.ID.Top() = PIDTop + PCardTopMerg
        Logo.ID.Width() = PIDWidth - PCardRightMerg - PCardLeftMerg
        Logo.ID.Font = New Font(PIDFont, PIDSize, boldstrID)
        Logo.ID.Height() = PIDHight
        Logo.ID.Left() = PCardLeftMerg
        Logo.ID.ForeColor = Color.FromName(PIDColor.Replace("Color[", "").Replace("]", ""))

        Logo.GID.Visible() = PGIDView
        Logo.GID.Top() = PGIDTop + PCardTopMerg
        Logo.GID.Width() = PGIDWidth - PCardRightMerg - PCardLeftMerg
        Logo.GID.Font = New Font(PGIDFont, PGIDSize, boldstrGID)
        Logo.GID.Height() = PGIDHight
        Logo.GID.Left() = PCardLeftMerg
        Logo.GID.ForeColor = Color.FromName(PGIDColor.Replace("Color[", "").Replace("]", ""))

        Logo.SignName.Visible() = PSignNameView
        ' The signer's text comes from the CardSignText setting rather than from a preview
        ' control, unlike the other texts copied below.
        Logo.SignName.Text = PCardSignText
        Logo.SignName.Top() = PSignNameTop + PCardTopMerg
        Logo.SignName.Width() = PSignNameWidth - PCardRightMerg - PCardLeftMerg
        Logo.SignName.Font = New Font(PSignNameFont, PSignNameSize, boldstrSignName)
        Logo.SignName.Height() = PSignNameHight
        Logo.SignName.Left() = PCardLeftMerg
        Logo.SignName.ForeColor = Color.FromName(PSignNameColor.Replace("Color[", "").Replace("]", ""))

        ' Images and texts are taken from the preview controls, so the report prints exactly what
        ' the form shows at click time, including the logo and signature that viw loaded.
        Logo.LogoPic.Image() = LogoPicV.Image
        Logo.SignPic.Image() = SignPicV.Image
        Logo.EmploPhoto.Image() = EmploPhotoV.Image
        Logo.EmploName.Text() = EmploNameV.Text
        Logo.EmploJob.Text() = EmploJobV.Text
        Logo.ID.Text() = IDV.Text
        Logo.GID.Text() = GIDV.Text
        Logo.Memo.Text() = MemoV.Text

        ' The printer is whatever printer_list shows when the button is clicked, so a choice
        ' changed in the list after load takes effect here.
        Logo.PrinterName = printer_list.Text()

        ' Attached to this report's own printing system, so the handler fires when printing starts
        ' from this preview.
        AddHandler Logo.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint

        ' Show the XtraReport in Print Preview. 
        Logo.ShowPreview()


    End Sub
    ''' <summary>
    ''' Forces a single copy whenever printing starts, overriding any copy count chosen in the print
    ''' dialog.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = 1
    End Sub
    ''' <summary>
    ''' Loads the card layout settings from the first row of EmploCardDi into the fields and then
    ''' refreshes the preview through viw; it must finish before viw or Button17 read the fields.
    ''' </summary>
    Sub open_bar()


        Dim x As String
        x = "SELECT  * FROM EmploCardDi "
        Dim cmX As New SqlCommand(x, Conn)
        ' Closing first puts the shared connection into the closed state, since SqlConnection.Open
        ' throws if the connection is already open.
        Conn.Close()
        Conn.Open()
        Dim oReader As SqlDataReader = cmX.ExecuteReader()
        Try
            ' Only the first row is used and the result of Read is not checked; on an empty table
            ' the first column access throws, and the Finally still closes the reader and the
            ' connection before the exception leaves.
            oReader.Read()
            ' Each value goes through ToString and is then converted implicitly to the field's
            ' type, so an Integer field needs a numeric string and a Boolean field needs "True",
            ' "False" or a number; a NULL column gives an empty string and the conversion throws.
            PCardWidth = oReader("CardWidth").ToString()
            PCardHight = oReader("CardHight").ToString()
            PCardTopMerg = oReader("CardTopMerg").ToString()
            PCardLeftMerg = oReader("CardLeftMerg").ToString()
            PCardRightMerg = oReader("CardRightMerg").ToString()
            PCardPrinter = oReader("CardPrinter").ToString()
            PCardSignText = oReader("CardSignText").ToString()

            PLogoView = oReader("LogoView").ToString()
            PLogoZoom = oReader("LogoZoom").ToString()
            PLogoTop = oReader("LogoTop").ToString()
            PLogoHight = oReader("LogoHight").ToString()
            PLogoWidth = oReader("LogoWidth").ToString()

            PEmploPhotoView = oReader("EmploPhotoView").ToString()
            PEmploPhotoZoom = oReader("EmploPhotoZoom").ToString()
            PEmploPhotoTop = oReader("EmploPhotoTop").ToString()
            PEmploPhotoHight = oReader("EmploPhotoHight").ToString()
            PEmploPhotoWidth = oReader("EmploPhotoWidth").ToString()

            PSignView = oReader("SignView").ToString()
            PSignZoom = oReader("SignZoom").ToString()
            PSignTop = oReader("SignTop").ToString()
            PSignHight = oReader("SignHight").ToString()
            PSignWidth = oReader("SignWidth").ToString()

            PMemoView = oReader("MemoView").ToString()
            PMemoFont = oReader("MemoFont").ToString()
            PMemoColor = oReader("MemoColor").ToString()
            PMemoTop = oReader("MemoTop").ToString()
            PMemoHight = oReader("MemoHight").ToString()
            PMemoWidth = oReader("MemoWidth").ToString()
            PMemoSize = oReader("MemoSize").ToString()
            PMemoBold = oReader("MemoBold").ToString()

            PEmploNameView = oReader("EmploNameView").ToString()
            PEmploNameFont = oReader("EmploNameFont").ToString()
            PEmploNameColor = oReader("EmploNameColor").ToString()
            PEmploNameTop = oReader("EmploNameTop").ToString()
            PEmploNameHight = oReader("EmploNameHight").ToString()
            PEmploNameWidth = oReader("EmploNameWidth").ToString()
            PEmploNameSize = oReader("EmploNameSize").ToString()
            PEmploNameBold = oReader("EmploNameBold").ToString()

            PEmploJobView = oReader("EmploJobView").ToString()
            PEmploJobFont = oReader("EmploJobFont").ToString()
            PEmploJobColor = oReader("EmploJobColor").ToString()
            PEmploJobTop = oReader("EmploJobTop").ToString()
            PEmploJobHight = oReader("EmploJobHight").ToString()
            PEmploJobWidth = oReader("EmploJobWidth").ToString()
            PEmploJobSize = oReader("EmploJobSize").ToString()
            PEmploJobBold = oReader("EmploJobBold").ToString()

            PSignNameView = oReader("SignNameView").ToString()
            PSignNameFont = oReader("SignNameFont").ToString()
            PSignNameColor = oReader("SignNameColor").ToString()
            PSignNameTop = oReader("SignNameTop").ToString()
            PSignNameHight = oReader("SignNameHight").ToString()
            PSignNameWidth = oReader("SignNameWidth").ToString()
            PSignNameSize = oReader("SignNameSize").ToString()
            PSignNameBold = oReader("SignNameBold").ToString()

            PIDView = oReader("IDView").ToString()
            PIDFont = oReader("IDFont").ToString()
            PIDColor = oReader("IDColor").ToString()
            PIDTop = oReader("IDTop").ToString()
            PIDHight = oReader("IDHight").ToString()
            PIDWidth = oReader("IDWidth").ToString()
            PIDSize = oReader("IDSize").ToString()
            PIDBold = oReader("IDBold").ToString()

            PGIDView = oReader("GIDView").ToString()
            PGIDFont = oReader("GIDFont").ToString()
            PGIDColor = oReader("GIDColor").ToString()
            PGIDTop = oReader("GIDTop").ToString()
            PGIDHight = oReader("GIDHight").ToString()
            PGIDWidth = oReader("GIDWidth").ToString()
            PGIDSize = oReader("GIDSize").ToString()
            PGIDBold = oReader("GIDBold").ToString()

        Finally
            ' Runs whether or not every column was read, so the shared connection is closed again
            ' before viw or any later caller reopens it.
            oReader.Close()
            Conn.Close()
        End Try

        ' viw runs only after every field is filled, since it builds all sizes and fonts from
        ' them; an exception above skips it.
        viw()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
    ''' <summary>
    ''' Turns each Bold flag into the FontStyle used for its element; it must run after open_bar
    ''' fills the flags and before any Font is built, which is why viw calls it first. Because the
    ''' flags are Boolean, exactly one branch of each line applies.
    ''' </summary>
    Sub butons()


        If PMemoBold = True Then boldstrMemo = FontStyle.Bold Else If PMemoBold = False Then boldstrMemo = FontStyle.Regular
        If PEmploNameBold = True Then boldstrEmploName = FontStyle.Bold Else If PEmploNameBold = False Then boldstrEmploName = FontStyle.Regular
        If PEmploJobBold = True Then boldstrEmploJob = FontStyle.Bold Else If PEmploJobBold = False Then boldstrEmploJob = FontStyle.Regular
        If PSignNameBold = True Then boldstrSignName = FontStyle.Bold Else If PSignNameBold = False Then boldstrSignName = FontStyle.Regular
        If PIDBold = True Then boldstrID = FontStyle.Bold Else If PIDBold = False Then boldstrID = FontStyle.Regular
        If PGIDBold = True Then boldstrGID = FontStyle.Bold Else If PGIDBold = False Then boldstrGID = FontStyle.Regular

    End Sub
    ''' <summary>
    ''' Load order matters: open_bar fills the settings and draws the preview, p_list then lists
    ''' installed printers, and the stored printer choice is applied last so it overrides p_list's
    ''' default selection.
    ''' </summary>
    Private Sub props_Load(sender As Object, e As EventArgs) Handles Me.Load

        open_bar()

        Call p_list()

        ' Setting Text after p_list replaces the index-0 choice with the value DLookup2 returns
        ' for CardPrinter from EmploCardDi.
        printer_list.Text = DLookup2("CardPrinter", "EmploCardDi")

        Dim s As PrinterSettings = New PrinterSettings
    End Sub

    ''' <summary>
    ''' Fills printer_list with the installed printer names; items are appended without clearing, so
    ''' each call adds the full list again.
    ''' </summary>
    Sub p_list()

        'الطابعة
        Dim printer As String
        Try
            ' Enumerating InstalledPrinters can throw; the Catch shows a message about setting a
            ' default printer in Windows, closes the shared connection and keeps any names already
            ' added.
            For Each printer In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                printer_list.Items.Add(printer)
            Next printer
        Catch ex As Exception
            msgbox_f0("يجب تحديد طابعة إفتراضة في الويندوز لقرائة الطابعات ")
            Conn.Close()
        End Try

        ' Index 0 is set only when at least one printer is listed.
        If printer_list.Items.Count > 0 Then printer_list.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Lays out the preview controls from the settings fields, scaling every stored length by
    ''' mli_to_pixl, then loads the logo and signature images from EmploCardDi. Button17 later
    ''' copies images and texts from these same controls.
    ''' </summary>
    Sub viw()
        Dim ssql As String
        Dim cmmd As SqlCommand
        Dim dr As SqlDataReader
        Dim Img() As Byte
        Dim ms As MemoryStream
        Dim Img2() As Byte
        Dim ms2 As MemoryStream
        butons()

        ' Int drops the fraction of the scaled size, so a product of 325.9 gives a panel 325 wide.
        Card_pan.Width = Int(PCardWidth * mli_to_pixl)
        Card_pan.Height = Int(PCardHight * mli_to_pixl)

        LogoPicV.Visible() = PLogoView
        LogoPicV.Height() = PLogoHight * mli_to_pixl
        ' Top is the element's own offset plus the card's top margin, each scaled: a top of 10 and
        ' a margin of 2 place the control at 12 times mli_to_pixl.
        LogoPicV.Top() = PLogoTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        ' CInt rounds each product on its own before the margins are subtracted, while the text
        ' boxes below subtract first and round once on assignment, so the two kinds of element can
        ' differ by a pixel for the same stored values.
        LogoPicV.Width() = CInt(PLogoWidth * mli_to_pixl) - CInt(PCardLeftMerg * mli_to_pixl) - CInt(PCardRightMerg * mli_to_pixl)
        LogoPicV.Left() = PCardLeftMerg * mli_to_pixl

        ' Same option words as in Button17, mapped here to PictureBoxSizeMode; an unmatched value
        ' keeps the box's current mode.
        Select Case PLogoZoom
            Case "بدون"
                LogoPicV.SizeMode = PictureBoxSizeMode.Normal
            Case "توسيط"
                LogoPicV.SizeMode = PictureBoxSizeMode.CenterImage
            Case "تمدد"
                LogoPicV.SizeMode = PictureBoxSizeMode.StretchImage
            Case "زوم"
                LogoPicV.SizeMode = PictureBoxSizeMode.Zoom
        End Select

        EmploPhotoV.Visible() = PEmploPhotoView
        EmploPhotoV.Height() = PEmploPhotoHight * mli_to_pixl
        EmploPhotoV.Top() = PEmploPhotoTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        EmploPhotoV.Width() = CInt(PEmploPhotoWidth * mli_to_pixl) - CInt(PCardLeftMerg * mli_to_pixl) - CInt(PCardRightMerg * mli_to_pixl)
        EmploPhotoV.Left() = PCardLeftMerg * mli_to_pixl


        Select Case PEmploPhotoZoom
            Case "بدون"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.Normal
            Case "توسيط"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.CenterImage
            Case "تمدد"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.StretchImage
            Case "زوم"
                EmploPhotoV.SizeMode = PictureBoxSizeMode.Zoom
        End Select

        SignPicV.Visible() = PSignView
        SignPicV.Height() = PSignHight * mli_to_pixl
        SignPicV.Top() = PSignTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        SignPicV.Width() = CInt(PSignWidth * mli_to_pixl) - CInt(PCardLeftMerg * mli_to_pixl) - CInt(PCardRightMerg * mli_to_pixl)
        SignPicV.Left() = PCardLeftMerg * mli_to_pixl

        Select Case PSignZoom
            Case "بدون"
                SignPicV.SizeMode = PictureBoxSizeMode.Normal
            Case "توسيط"
                SignPicV.SizeMode = PictureBoxSizeMode.CenterImage
            Case "تمدد"
                SignPicV.SizeMode = PictureBoxSizeMode.StretchImage
            Case "زوم"
                SignPicV.SizeMode = PictureBoxSizeMode.Zoom
        End Select

        MemoV.Visible() = PMemoView
        MemoV.Top() = PMemoTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        MemoV.Width() = PMemoWidth * mli_to_pixl - PCardRightMerg * mli_to_pixl - PCardLeftMerg * mli_to_pixl
        ' The font size is passed unscaled, in points, so text on screen and in the report uses
        ' the same size while positions are scaled.
        MemoV.Font = New Font(PMemoFont, PMemoSize, boldstrMemo)
        MemoV.Height() = PMemoHight * mli_to_pixl
        MemoV.Left() = PCardLeftMerg * mli_to_pixl
        MemoV.ForeColor = Color.FromName(PMemoColor.Replace("Color[", "").Replace("]", ""))


        EmploNameV.Visible() = PEmploNameView
        EmploNameV.Top() = PEmploNameTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        EmploNameV.Width() = PEmploNameWidth * mli_to_pixl - PCardRightMerg * mli_to_pixl - PCardLeftMerg * mli_to_pixl
        EmploNameV.Font = New Font(PEmploNameFont, PEmploNameSize, boldstrEmploName)
        EmploNameV.Height() = PEmploNameHight * mli_to_pixl
        EmploNameV.Left() = PCardLeftMerg * mli_to_pixl
        EmploNameV.ForeColor = Color.FromName(PEmploNameColor.Replace("Color[", "").Replace("]", ""))

        EmploJobV.Visible() = PEmploJobView
        EmploJobV.Top() = PEmploJobTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        EmploJobV.Width() = PEmploJobWidth * mli_to_pixl - PCardRightMerg * mli_to_pixl - PCardLeftMerg * mli_to_pixl
        EmploJobV.Font = New Font(PEmploJobFont, PEmploJobSize, boldstrEmploJob)
        EmploJobV.Height() = PEmploJobHight * mli_to_pixl
        EmploJobV.Left() = PCardLeftMerg * mli_to_pixl

        EmploJobV.ForeColor = Color.FromName(PEmploJobColor.Replace("Color[", "").Replace("]", ""))
        IDV.Visible() = PIDView
        IDV.Top() = PIDTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        IDV.Width() = PIDWidth * mli_to_pixl - PCardRightMerg * mli_to_pixl - PCardLeftMerg * mli_to_pixl
        IDV.Font = New Font(PIDFont, PIDSize, boldstrID)
        IDV.Height() = PIDHight * mli_to_pixl
        IDV.Left() = PCardLeftMerg * mli_to_pixl
        IDV.ForeColor = Color.FromName(PIDColor.Replace("Color[", "").Replace("]", ""))

        GIDV.Visible() = PGIDView
        GIDV.Top() = PGIDTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        GIDV.Width() = PGIDWidth * mli_to_pixl - PCardRightMerg * mli_to_pixl - PCardLeftMerg * mli_to_pixl
        GIDV.Font = New Font(PGIDFont, PGIDSize, boldstrGID)
        GIDV.Height() = PGIDHight * mli_to_pixl
        GIDV.Left() = PCardLeftMerg * mli_to_pixl
        GIDV.ForeColor = Color.FromName(PGIDColor.Replace("Color[", "").Replace("]", ""))

        SignNameV.Visible() = PSignNameView
        SignNameV.Text = PCardSignText
        SignNameV.Top() = PSignNameTop * mli_to_pixl + PCardTopMerg * mli_to_pixl
        SignNameV.Width() = PSignNameWidth * mli_to_pixl - PCardRightMerg * mli_to_pixl - PCardLeftMerg * mli_to_pixl
        SignNameV.Font = New Font(PSignNameFont, PSignNameSize, boldstrSignName)
        SignNameV.Height() = PSignNameHight * mli_to_pixl
        SignNameV.Left() = PCardLeftMerg * mli_to_pixl
        SignNameV.ForeColor = Color.FromName(PSignNameColor.Replace("Color[", "").Replace("]", ""))

        ' The settings row is queried again only for its Logo and Sign image columns; as in
        ' open_bar, only the first row is read.
        ssql = "SELECT  * FROM EmploCardDi  "
        cmmd = New SqlCommand(ssql, Conn)
        Conn.Close()
        Conn.Open()
        dr = cmmd.ExecuteReader()
        ' The Read result is not checked, so on an empty table the column access below throws
        ' before dr.Close is reached.
        dr.Read()

        ' A NULL image column (a logo or signature cleared in CardDisgn) leaves its box empty.
        If Not IsDBNull(dr("Logo")) Then
            Img = dr("Logo")
            ' The MemoryStream is not disposed because an image created with Bitmap.FromStream
            ' needs its stream kept open for as long as the image is in use.
            ms = New MemoryStream(Img)
            LogoPicV.Image = Bitmap.FromStream(ms)
        End If

        If Not IsDBNull(dr("Sign")) Then
            Img2 = dr("Sign")
            ms2 = New MemoryStream(Img2)
            SignPicV.Image = Bitmap.FromStream(ms2)
        End If

        ' Closing the reader and then the connection returns the shared connection to the closed
        ' state that later callers expect before their own Open.
        dr.Close()
        Conn.Close()

    End Sub

End Class
