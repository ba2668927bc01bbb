' Shows an award map in a zoomable viewer, marked from the reference list given to LoadMaps. For
' most award types, LoadMaps takes a base map and one overlay image per reference from that
' award's resource set, and NewPicture composites them into a new bitmap. For TOP_FIELDS_SQUARES,
' the region combo instead picks a painter. The painter draws a lettered grid on a copy of a
' region map and colours each cell by looking up "cfm" and "ncfm" keys in the stored list. Each
' new map replaces the viewer image, the old one is disposed, and zoom is refitted to the panel
' height.
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Imaging

Public Class UCMap

#Region "Definizioni"

    ''' <summary>
    ''' Working bitmap for the grid maps. CmbMapsLoc_SelectedIndexChanged assigns a fresh NewPicture
    ''' copy, a painter draws on it through Graphics.FromImage, and then it becomes Viewer.Image. It
    ''' is the same object as the shown image, so it is released when the next map replaces it.
    ''' </summary>
    Dim imageGrid As Image
    ''' <summary>
    ''' Picks the resource set and base map that LoadMaps uses. Only 15 members have a Case there;
    ''' any other value builds no map, leaves the viewer image as it was and hides the region combo.
    ''' Values count up from 0 in declaration order, so inserting a member renumbers every member
    ''' after it.
    ''' </summary>
    Public Enum tipoAward
        BCA
        C19D
        CANADAWARD
        CASHOTA
        CCA
        CCC
        CDM
        CISA
        CORA
        COTA_RUSSIA
        CQ_DX
        DAI
        DCE
        DCI
        DCIN
        DCS
        DDFM
        DIA
        DIE
        DIEI
        DFCF
        DIFM
        DME
        DMI
        DPF
        DLI
        DXCC_STATUS
        DXCC_MIXED
        DXCC_PHONE
        DXCC_CW
        DXCC_RTTY
        DXCC_SAT
        DLD
        EURA
        GCOTA
        GIA
        H26
        HOLYLAND
        IFFA
        IIA
        IOTA
        IOCA
        IOSA
        JCC
        JCG
        LIGHTHOUSES
        MIA
        MMIL
        POLSKA
        RDA
        SCA
        SPPA
        TOP_BAND
        TOP_LIST
        TOP_MODE
        TOP_FIELDS_SQUARES
        TPEA
        TRA
        URDA
        USA_CA
        USISL
        WAHUC
        WABRA
        WAC
        WACE
        WAIP
        WAJA
        WALA
        WANCA
        WAS
        WASA
        WASL
        WAU
        WAZ
        WFF
        WPX
        WAB
        WABP
        RAAG
        ROMANIA
        ATDA 'turchia
        OK_COUNTIES_AWARD
        SLOVENSKO
    End Enum

    ''' <summary>
    ''' Public field. The control itself uses only its Image, CurZoom, MinZoom and MaxZoom members.
    ''' </summary>
    Public Viewer As netPicview
    ''' <summary>
    ''' Zoom value kept alongside Viewer.CurZoom. The buttons step it by 0.05 and copy it over,
    ''' while LoadMaps and the combo handler reset it to fit the panel height. A change made
    ''' directly to Viewer.CurZoom does not update it, so the next button click starts from this
    ''' value.
    ''' </summary>
    Public nZoom As Single

    ''' <summary>
    ''' Overlay images for the current non-grid map, one per reference, and Nothing where a name has
    ''' no resource. The control owns them: NewPicture draws them, and the next LoadMaps disposes
    ''' them.
    ''' </summary>
    Private ImageList As List(Of Image)
    ''' <summary>
    ''' The list last passed to LoadMaps, held by reference, so changes the caller makes to it
    ''' appear at the next repaint. The grid painters call Contains on it, so LoadMaps must have run
    ''' before a region is painted.
    ''' </summary>
    Private nReferenceList As ArrayList
    ''' <summary>
    ''' Assigned only in the constructor. It decides the combo's contents and which LoadMaps branch
    ''' runs.
    ''' </summary>
    Private nAwdType As tipoAward
#End Region


    ''' <summary>
    ''' The award type is fixed here because it decides whether the combo is filled or hidden; later
    ''' LoadMaps calls cannot change it.
    ''' </summary>
    Public Sub New(ByVal value As tipoAward)

        ' La chiamata è richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        nAwdType = value
        ' Created after InitializeComponent, since PanelMap must exist by then. The zoom range set
        ' next is what the zoom buttons compare against.
        Viewer = New netPicview(Me.PanelMap, Nothing)
        Viewer.MinZoom = 0.1
        Viewer.MaxZoom = 10
        ' Starts nZoom from the viewer's own value, so the first button click steps from the
        ' current zoom.
        nZoom = Viewer.CurZoom
        ImageList = New List(Of Image)

        ' The 13 items are added in this order because CmbMapsLoc_SelectedIndexChanged maps
        ' indexes 0 to 6 to field painters and 7 to 12 to square painters; any reordering or
        ' insertion must be matched there. Adding items selects none, so nothing is painted until
        ' LoadMaps sets the index.
        If nAwdType = tipoAward.TOP_FIELDS_SQUARES Then
            'TOP_FIELDS
            Me.cmbmapsloc.Items.Add("FIELDS WORLD")
            Me.cmbmapsloc.Items.Add("FIELDS EUROPE")
            Me.cmbmapsloc.Items.Add("FIELDS AFRICA")
            Me.cmbmapsloc.Items.Add("FIELDS ASIA")
            Me.cmbmapsloc.Items.Add("FIELDS NORTH AMERICA")
            Me.cmbmapsloc.Items.Add("FIELDS SOUTH AMERICA")
            Me.cmbmapsloc.Items.Add("FIELDS OCEANIA")

            'TOP_SQUARES
            Me.cmbmapsloc.Items.Add("SQUARES EUROPE")
            Me.cmbmapsloc.Items.Add("SQUARES AFRICA")
            Me.cmbmapsloc.Items.Add("SQUARES ASIA")
            Me.cmbmapsloc.Items.Add("SQUARES NORTH AMERICA")
            Me.cmbmapsloc.Items.Add("SQUARES SOUTH AMERICA")
            Me.cmbmapsloc.Items.Add("SQUARES OCEANIA")
        Else
            ' Every other award type uses fixed overlay images, so there is no region to choose.
            Me.cmbmapsloc.Visible = False
        End If

    End Sub

#Region "Zoom Events"

    ''' <summary>
    ''' Each click lowers the zoom by 0.05 and hands it to the viewer. The guard compares the value
    ''' as it stands before the step against Viewer.MinZoom.
    ''' </summary>
    Private Sub BtnZoomOutClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnzoomout.Click
        If nZoom < Viewer.MinZoom Then Exit Sub
        nZoom -= 0.05
        Viewer.CurZoom = nZoom
    End Sub

    ''' <summary>
    ''' Mirror of the zoom-out handler: it raises the zoom by 0.05, with the guard checking the
    ''' value before the step against Viewer.MaxZoom.
    ''' </summary>
    Private Sub BtnZoomInClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnzoomin.Click
        If nZoom > Viewer.MaxZoom Then Exit Sub
        nZoom += 0.05
        Viewer.CurZoom = nZoom
    End Sub

#End Region

    ''' <summary>
    ''' Copies the base map into a new Bitmap and draws every ImageList overlay on the copy. Each
    ''' overlay goes at the origin at its own pixel size, so overlays must match the base image in
    ''' size and alignment. The base image itself is not drawn on; it is a fresh resource copy,
    ''' released once copied.
    ''' </summary>
    Private Function NewPicture(ByVal BaseMap As Image) As Bitmap
        ' New Bitmap(Image) gives a 32-bit ARGB copy. Graphics.FromImage can therefore draw on it
        ' even when the resource image is stored in an indexed pixel format, which GDI+ refuses to
        ' open for drawing.
        Dim ritorno As New Bitmap(BaseMap)
        BaseMap.Dispose()
        Dim gd As Graphics = Graphics.FromImage(ritorno)
        ' Overlays draw in list order, which is the reference list's order, so later ones cover
        ' earlier ones where they overlap. With an empty list the copy is returned unchanged.
        For Each f As Image In ImageList
            ' An overlay that fails, such as a Nothing entry for a reference name with no
            ' resource, makes DrawImage throw. It is skipped, and the remaining overlays still
            ' draw.
            Try
                gd.DrawImage(f, 0, 0)

            Catch ex As Exception

            End Try
        Next
        ' Only the Graphics is released here. The bitmap goes to the caller, which hands it to the
        ' viewer or to imageGrid.
        gd.Dispose()
        Return ritorno
    End Function

#Region "tools Events"
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnsave.Click
        ' No map has been built, for an award type without a Case in LoadMaps or before LoadMaps.
        If Me.Viewer.Image Is Nothing Then Exit Sub
        ' Offers only the GIF filter and a default name in My Documents. The chosen path is
        ' written in GIF format whatever extension the user types.
        Dim SFD As New SaveFileDialog()
        SFD.Filter = "Image files (*.gif)|*.gif"
        SFD.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        SFD.FileName = "image.gif"

        If SFD.ShowDialog() = DialogResult.OK Then
            ' Saves the image the viewer holds. GDI+ writes GIF with a palette of at most 256
            ' colours, so colour detail of the 32-bit map can be reduced.
            Me.Viewer.Image.Save(SFD.FileName, ImageFormat.Gif)
        End If
    End Sub

    
#End Region

#Region "passo riferimenti cfm"

    ''' <summary>
    ''' Entry point for the host: stores the list, rebuilds the map for the award type and fits it
    ''' to the panel height. Each entry must be a String naming a resource in that award's set,
    ''' because CType throws for other types. An empty list gives the bare base map, and a later
    ''' call replaces everything from the earlier one.
    ''' </summary>
    Public Sub LoadMaps(ByVal ReferenceList As ArrayList)
        Dim i As Int16 = 0
        ' Captured before any branch runs, so the image shown until now can be released once the
        ' new one is in place.
        Dim oldImage As Image = Viewer.Image
        ' Cleared first so overlays from an earlier call never carry over. For TOP_FIELDS_SQUARES
        ' it stays empty, so the grid maps get no overlays. The overlays were drawn into the last
        ' map already, so they are released here.
        For Each f As Image In ImageList
            If f IsNot Nothing Then f.Dispose()
        Next
        ImageList.Clear()
        ' Stored before the Select, so the grid painters, which run through the combo handler
        ' during this call, see the new list.
        nReferenceList = ReferenceList
        Select Case nAwdType

            ' Each overlay branch follows one pattern: look up every reference name in the award's
            ' ResourceManager, collect the results, then composite them over that award's base
            ' map. GetObject returns Nothing for a name with no resource, and the lookup is
            ' case-sensitive, as ResourceManager is by default.
            Case UCMap.tipoAward.TPEA
                ' For i = 0 To Count - 1 runs no times on an empty list, leaving only the base
                ' map.
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResTPEA.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResTPEA.TPEA)

            Case UCMap.tipoAward.WAJA
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResWAJA.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResWAJA.WAJA)

            ' CANADAWARD and the branches below differ from TPEA only in resource set and base
            ' map. A new award type needs its own Case of this shape, or it gets no map.
            Case UCMap.tipoAward.CANADAWARD
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResCanada.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResCanada.canada)

            Case UCMap.tipoAward.WALA
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResWala.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResWala.WALA)

            Case UCMap.tipoAward.WASA
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResWASA.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResWASA.sweden)

            Case UCMap.tipoAward.TOP_FIELDS_SQUARES
                ' Setting the index raises CmbMapsLoc_SelectedIndexChanged, which builds and shows
                ' the world fields map. When the combo already shows it no event fires, so the
                ' handler is called directly to paint the new references.
                If Me.cmbmapsloc.SelectedIndex = 0 Then
                    CmbMapsLoc_SelectedIndexChanged(Me.cmbmapsloc, EventArgs.Empty)
                Else
                    Me.cmbmapsloc.SelectedIndex = 0
                End If

            Case UCMap.tipoAward.WAB
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResWab.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResWab.WAB_map)

            Case UCMap.tipoAward.WABP
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResWABP.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResWABP.WABP_map)

            Case UCMap.tipoAward.RAAG
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResRAAG.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResRAAG.RAAG_map)

            Case UCMap.tipoAward.CCA
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResCCA.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResCCA.CCA_map)

            Case UCMap.tipoAward.WAHUC
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResWAHUC.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResWAHUC.WAHUC_map)

            Case UCMap.tipoAward.ROMANIA
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResROMANIA.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResROMANIA.RO_AWD)

            Case UCMap.tipoAward.ATDA
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResTURCHIA.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResTURCHIA.ATDA)

            Case UCMap.tipoAward.OK_COUNTIES_AWARD
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResCzech.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResCzech.OK)

            Case UCMap.tipoAward.SLOVENSKO
                For i = 0 To nReferenceList.Count - 1
                    ImageList.Add(My.Resources.ResSLOVENSKO.ResourceManager.GetObject(CType(nReferenceList(i), String)))
                Next
                Viewer.Image = Me.NewPicture(My.Resources.ResSLOVENSKO.OM)
        End Select
        ' Runs after the Select, so the old image stays valid while the new one is built. When no
        ' branch set a new image, the viewer still holds oldImage, and it is kept.
        If oldImage IsNot Nothing AndAlso oldImage IsNot Viewer.Image Then oldImage.Dispose()

        ' Fits the map to the panel height, less 0.1. "/" is floating division in Visual Basic, so
        ' a 236-pixel panel over a 1180-pixel image gives 0.2 - 0.1 = 0.1. An award type without a
        ' Case builds no map, so there is nothing to fit.
        If Me.Viewer.Image Is Nothing Then Exit Sub
        nZoom = (Me.PanelMap.Height / Me.Viewer.Image.Height) - 0.1
        Me.Viewer.CurZoom = nZoom

    End Sub
#End Region

#Region "tracciamento top"
    ''' <summary>
    ''' Each choice starts from a fresh copy of its base map made by NewPicture. Painting from an
    ''' earlier choice therefore does not remain, and the resource image is never changed. The
    ''' painters draw on imageGrid, so it must be assigned before they run.
    ''' </summary>
    Private Sub CmbMapsLoc_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbmapsloc.SelectedIndexChanged
        ' Index order mirrors the constructor's Add calls. Fields and squares of the same region
        ' share a base image; only the painter differs.
        Select Case cmbmapsloc.SelectedIndex
            Case 0
                ' imageGrid must hold the fresh copy before the painter runs, since each painter
                ' opens its Graphics on imageGrid.
                imageGrid = Me.NewPicture(My.Resources.ResFields.planisfero)
                Me.PaintFieldsWORLD()
            Case 1
                imageGrid = Me.NewPicture(My.Resources.ResFields.EuropalargeWWL)
                Me.PaintFieldsEUROPE()
            Case 2
                imageGrid = Me.NewPicture(My.Resources.ResFields.AfricaWWL)
                Me.PaintFieldsAFRICA()
            Case 3
                imageGrid = Me.NewPicture(My.Resources.ResFields.AsiaWWL)
                Me.PaintFieldsASIA()
            Case 4
                imageGrid = Me.NewPicture(My.Resources.ResFields.NordamWWL)
                Me.PaintFieldsNORDAM()
            Case 5
                imageGrid = Me.NewPicture(My.Resources.ResFields.SudamericaWWL)
                Me.PaintFieldsSUDAM()
            Case 6
                imageGrid = Me.NewPicture(My.Resources.ResFields.OceaniaWWL)
                Me.PaintFieldsOCEANIA()
            Case 7
                imageGrid = Me.NewPicture(My.Resources.ResFields.EuropalargeWWL)
                Me.PaintSquaresEUROPE()
            Case 8
                imageGrid = Me.NewPicture(My.Resources.ResFields.AfricaWWL)
                Me.PaintSquaresAFRICA()
            Case 9
                imageGrid = Me.NewPicture(My.Resources.ResFields.AsiaWWL)
                Me.PaintSquaresASIA()
            Case 10
                imageGrid = Me.NewPicture(My.Resources.ResFields.NordamWWL)
                Me.PaintSquaresNORDAM()
            Case 11
                imageGrid = Me.NewPicture(My.Resources.ResFields.SudamericaWWL)
                Me.PaintSquaresSUDAM()
            Case 12
                imageGrid = Me.NewPicture(My.Resources.ResFields.OceaniaWWL)
                Me.PaintSquaresOCEANIA()
        End Select
        ' The new grid is shown before the old image is disposed. When LoadMaps calls this
        ' handler, this oldImage is the same map that LoadMaps captured.
        Dim oldImage As Image = Viewer.Image
        Viewer.Image = Me.imageGrid
        If oldImage IsNot Nothing AndAlso oldImage IsNot Viewer.Image Then oldImage.Dispose()
        ' Refits zoom to the new region's height, as LoadMaps does. For example, a 600-pixel panel
        ' over a 1500-pixel map gives 0.4 - 0.1 = 0.3.
        nZoom = (Me.PanelMap.Height / Me.Viewer.Image.Height) - 0.1
        Me.Viewer.CurZoom = nZoom
    End Sub

#Region "top_field"
    ''' <summary>
    ''' Draws an 18 by 18 field grid over the world map and labels every cell with two letters. The
    ''' first letter runs from A to R left to right; the second runs from R at the top down to A at
    ''' the bottom. A label is green when "&lt;letters&gt;cfm" is in the list, red when only
    ''' "&lt;letters&gt;ncfm" is, and light grey otherwise; cfm is tested first, so it wins if both
    ''' are present.
    ''' </summary>
    Private Sub PaintFieldsWORLD()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim rowletter As Byte
        Dim column As Byte
        Dim row As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 18
        ' Cell size is the image size divided by the cell count, kept as a Single, so cells need
        ' not be whole pixels: an 1800 by 900 image gives cells of 100 by 50.
        cellwidth = imageGrid.Width / 18
        ' Draws 18 lines at x = 0, w/18, up to 17w/18, leaving the right edge to the image border.
        ' The row loop below does the same for y.
        For number = 1 To 18
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 18
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        ' Each label starts a third of a cell in from the top-left corner of its cell.
        posx = cellwidth / 3
        posy = cellheight / 3
        ' 82 is the code of "R", the top row. It drops by one per row and reaches "A" (65) on the
        ' 18th row.
        rowletter = 82
        cfm = ""
        ncfm = ""

        For row = 1 To 18
            For column = 1 To 18
                ' Chr(64 + column) gives "A" for column 1. With 100-pixel cells, row 2 (letter Q)
                ' and column 3 give "CQ", looked up as "CQcfm" and then "CQncfm" and drawn near x
                ' = 33 + 200. Contains compares with Equals, so keys must match exactly, case
                ' included.
                cfm = Chr(64 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(64 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(64 + column) & Chr(rowletter), New Font("Arial", 14, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(64 + column) & Chr(rowletter), New Font("Arial", 14, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(64 + column) & Chr(rowletter), New Font("Arial", 14, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                ' x moves on by one cell per column and is reset to the inset at the end of each
                ' row.
                posx = posx + cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        p.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Same scheme as PaintFieldsWORLD on the European map: 5 columns lettered H to L and 6 rows
    ''' from R at the top down to M, with 22-point labels. The image is split evenly 5 by 6, so the
    ''' cells line up only if the map covers exactly those fields.
    ''' </summary>
    Private Sub PaintFieldsEUROPE()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim rowletter As Byte
        Dim column As Byte
        Dim row As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 6
        cellwidth = imageGrid.Width / 5
        For number = 1 To 5
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 6
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 82
        cfm = ""
        ncfm = ""

        For row = 1 To 6
            For column = 1 To 5
                ' Chr(71 + column) gives "H" for column 1. Row 3 (letter P) with column 2 yields
                ' the key "IPcfm".
                cfm = Chr(71 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(71 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        p.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Same scheme on the African map: 6 columns H to M and 11 rows from M (77) at the top down to
    ''' C, with 18-point labels.
    ''' </summary>
    Private Sub PaintFieldsAFRICA()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim rowletter As Byte
        Dim column As Byte
        Dim row As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 11
        cellwidth = imageGrid.Width / 6
        For number = 1 To 6
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 11
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = cellwidth / 3
        posy = cellheight / 3
        ' 77 is "M". After 11 rows the letter has dropped to "C".
        rowletter = 77
        cfm = ""
        ncfm = ""

        For row = 1 To 11
            For column = 1 To 6
                cfm = Chr(71 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(71 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 18, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 18, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 18, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        p.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Same scheme on the Asian map: 8 columns K to R, from Chr(74 + column), and 9 rows from R
    ''' down to J, with 12-point labels.
    ''' </summary>
    Private Sub PaintFieldsASIA()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim rowletter As Byte
        Dim column As Byte
        Dim row As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)
        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 8
        For number = 1 To 8
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 9
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 82
        cfm = ""
        ncfm = ""

        For row = 1 To 9
            For column = 1 To 8
                cfm = Chr(74 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(74 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(74 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(74 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(74 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        p.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Same grid shape as PaintFieldsASIA, 8 by 9 with rows R down to J, but its columns are
    ''' lettered A to H and its labels are 18-point.
    ''' </summary>
    Private Sub PaintFieldsNORDAM()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim rowletter As Byte
        Dim column As Byte
        Dim row As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 8
        For number = 1 To 8
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 9
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 82
        cfm = ""
        ncfm = ""

        For row = 1 To 9
            For column = 1 To 8
                cfm = Chr(64 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(64 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(64 + column) & Chr(rowletter), New Font("Arial", 18, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(64 + column) & Chr(rowletter), New Font("Arial", 18, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(64 + column) & Chr(rowletter), New Font("Arial", 18, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        p.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Same scheme on the South American map: 4 columns E to H, from Chr(68 + column), and 9 rows
    ''' from K (75) at the top down to C.
    ''' </summary>
    Private Sub PaintFieldsSUDAM()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim rowletter As Byte
        Dim column As Byte
        Dim row As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 4
        For number = 1 To 4
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 9
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 75
        cfm = ""
        ncfm = ""

        For row = 1 To 9
            For column = 1 To 4
                cfm = Chr(68 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(68 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(68 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(68 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(68 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        p.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' A 9 by 12 grid whose columns are lettered N to R and then A to D, so its labels are drawn in
    ''' two blocks. Rows run from N (78) at the top down to C.
    ''' </summary>
    Private Sub PaintFieldsOCEANIA()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim row As Byte
        Dim rowletter As Byte
        Dim column As Byte
        Dim secondblockx As Integer

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 12
        cellwidth = imageGrid.Width / 9
        For number = 1 To 9
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 12
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 78
        cfm = ""
        ncfm = ""
        secondblockx = 0
        For row = 1 To 12
            For column = 1 To 5 'colonne 
                cfm = Chr(77 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(77 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(77 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(77 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(77 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth
                ' Keeps the x where the next label would go. After the fifth column it is
                ' cellwidth / 3 + 5 * cellwidth, 533 for a 900-pixel image, which puts the A to D
                ' block in the sixth column with the same inset.
                secondblockx = CType(posx, Integer)
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next
        ' Restarts the rows and y for the second block. That block relies on secondblockx as set by
        ' the first loop, so the order of the two loops matters.
        rowletter = 78
        posy = cellheight / 3
        posx = secondblockx

        For row = 1 To 12
            For column = 1 To 4
                ' AscW("A") - 1 + column gives A to D; row 1, column 2 of this block labels "BN".
                cfm = Chr(AscW("A") - 1 + column) & Chr(rowletter) & "cfm"
                ncfm = Chr(AscW("A") - 1 + column) & Chr(rowletter) & "ncfm"
                If nReferenceList.Contains(cfm) Then
                    g.DrawString(Chr(AscW("A") - 1 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Green, New Point(CType(posx, Integer), CType(posy, Integer)))
                ElseIf nReferenceList.Contains(ncfm) Then
                    g.DrawString(Chr(AscW("A") - 1 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.Red, New Point(CType(posx, Integer), CType(posy, Integer)))
                Else
                    g.DrawString(Chr(AscW("A") - 1 + column) & Chr(rowletter), New Font("Arial", 12, FontStyle.Bold), _
                     Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                End If
                posx = posx + cellwidth

            Next
            rowletter -= 1
            posy += cellheight
            ' Each row of the second block restarts at secondblockx, not at the first block's
            ' inset.
            posx = secondblockx
        Next

        p.Dispose()
        g.Dispose()
    End Sub
#End Region

#Region "tracciamento square"
    ''' <summary>
    ''' Draws the European map as squares. It lays a light grey 50 by 60 fine grid, draws black
    ''' borders for the 5 by 6 fields (H to L by R down to M), fills each square by its status, then
    ''' writes the field letters on top. Each field holds 10 by 10 squares numbered with two digits:
    ''' the first runs 0 to 9 left to right, the second 9 at the top down to 0 at the bottom.
    ''' </summary>
    Private Sub PaintSquaresEUROPE()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim columnletter As Short
        Dim column As Byte
        Dim rowletter As Short
        Dim row As Byte
        Dim referencefm As String = ""

        Dim squarecolumn As Byte
        Dim cifra1 As Short
        Dim cifra2 As Short
        Dim squarerow As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 60
        ' W/50 is a tenth of a field's width W/5, and H/60 a tenth of H/6, so the fine grid lines
        ' up with the field borders drawn next.
        cellwidth = imageGrid.Width / 50
        For number = 1 To 100
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 60
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = 0
        posy = 0
        p.Dispose()
        ' p now holds the shared Pens.Black, a system pen that must not be disposed. That is why
        ' this method ends with only g.Dispose().
        p = Pens.Black
        'draw vertical lines (column)
        cellheight = imageGrid.Height / 6
        cellwidth = imageGrid.Width / 5
        For number = 1 To 5
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizzontal lines (rows)
        For number2 = 1 To 6
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        ' Back to square size for the fill pass, after the field-size values used for the black
        ' borders.
        cellheight = imageGrid.Height / 60
        cellwidth = imageGrid.Width / 50
        posx = 0
        posy = 0
        rowletter = 82
        columnletter = 72
        cifra1 = 0
        cifra2 = 0
        referencefm = ""
        cfm = ""
        ncfm = ""

        ' Walks the fields top to bottom (number, with the row letter starting at R) and left to
        ' right (number2, with the column letter starting at H). Inside each field it walks the 10
        ' by 10 squares.
        For number = 0 To 5
            columnletter = 72
            For number2 = 0 To 4
                cifra1 = 0
                ' cifra2 is the row digit: 9 on a field's top square row and one less on each row
                ' below. cifra1 is ten times the column digit, 0 to 90. Their sum is the square
                ' number, so the top-left square is 09 and the bottom-right is 90.
                cifra2 = 9
                ' The field origin is computed from its index rather than accumulated, so rounding
                ' in the square steps does not carry from one field to the next. For a 1000 by
                ' 1200 image, the field at number 1, number2 2 starts at 400, 200.
                posx = CType((imageGrid.Width / 5) * number2, Single)
                posy = CType((imageGrid.Height / 6) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        ' Pads one-digit numbers to two, so 7 becomes "07" and matches keys such
                        ' as "JQ07cfm".
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        ' Example for a 1000 by 1200 image with 20 by 20 squares: field J Q
                        ' (number2 2, number 1), square row 3, column 4 gives cifra2 7 and cifra1
                        ' 30. The key is "JQ37cfm", and the square is filled at x 460, y 240.
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            ' Lime for cfm and red for ncfm only; cfm wins when both keys exist.
                            ' Both brushes are opaque, so a marked square hides the map beneath
                            ' it.
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            ' A Transparent fill under the default SourceOver compositing leaves
                            ' the pixels unchanged, so unmarked squares show the base map.
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                    Next
                    ' Back to the field's left edge for the next row of squares.
                    posx = CType((imageGrid.Width / 5) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                ' The next field to the right takes the next column letter; the row letter drops
                ' only after a whole row of fields.
                columnletter += 1
            Next
            rowletter -= 1
        Next

        ' Labels switch back to field-size cells and are drawn last, so they sit above the fills.
        cellheight = imageGrid.Height / 6
        cellwidth = imageGrid.Width / 5
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 82
        For row = 1 To 6
            For column = 1 To 5
                g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next

        g.Dispose()
    End Sub
    ''' <summary>
    ''' Same method as PaintSquaresEUROPE on the African map: 6 by 11 fields, H to M by M down to C,
    ''' giving 60 by 110 squares.
    ''' </summary>
    Private Sub PaintSquaresAFRICA()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim columnletter As Short
        Dim column As Byte
        Dim rowletter As Short
        Dim row As Byte
        Dim referencefm As String = ""

        Dim squarecolumn As Byte
        Dim cifra1 As Short
        Dim cifra2 As Short
        Dim squarerow As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 110
        cellwidth = imageGrid.Width / 60
        For number = 1 To 60
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 110
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = 0
        posy = 0
        p.Dispose()
        p = Pens.Black
        'draw vertical lines (column)
        cellheight = imageGrid.Height / 11
        cellwidth = imageGrid.Width / 6
        For number = 1 To 6
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizzontal lines (rows)
        For number2 = 1 To 11
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        cellheight = imageGrid.Height / 110
        cellwidth = imageGrid.Width / 60
        posx = 0
        posy = 0
        ' 77 is "M" and 72 is "H", the top-left field of this map.
        rowletter = 77
        columnletter = 72
        cifra1 = 0
        cifra2 = 0
        referencefm = ""
        cfm = ""
        ncfm = ""

        For number = 0 To 10
            columnletter = 72
            For number2 = 0 To 5
                cifra1 = 0
                cifra2 = 9
                posx = CType((imageGrid.Width / 6) * number2, Single)
                posy = CType((imageGrid.Height / 11) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                    Next
                    posx = CType((imageGrid.Width / 6) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                columnletter += 1
            Next
            rowletter -= 1
        Next

        cellheight = imageGrid.Height / 11
        cellwidth = imageGrid.Width / 6
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 77
        For row = 1 To 11
            For column = 1 To 6
                g.DrawString(Chr(71 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next

        g.Dispose()
    End Sub
    ''' <summary>
    ''' Same method on the Asian map: 8 by 9 fields, K to R by R down to J, giving 80 by 90 squares.
    ''' </summary>
    Private Sub PaintSquaresASIA()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim columnletter As Short
        Dim column As Byte
        Dim rowletter As Short
        Dim row As Byte
        Dim referencefm As String = ""

        Dim squarecolumn As Byte
        Dim cifra1 As Short
        Dim cifra2 As Short
        Dim squarerow As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 90
        cellwidth = imageGrid.Width / 80
        For number = 1 To 80
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 90
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = 0
        posy = 0
        p.Dispose()
        p = Pens.Black
        'draw vertical lines (column)
        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 8
        For number = 1 To 8
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizzontal lines (rows)
        For number2 = 1 To 9
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        cellheight = imageGrid.Height / 90
        cellwidth = imageGrid.Width / 80
        posx = 0
        posy = 0
        rowletter = 82
        ' 75 is "K", the leftmost field column here, matching PaintFieldsASIA.
        columnletter = 75
        cifra1 = 0
        cifra2 = 0
        referencefm = ""
        cfm = ""
        ncfm = ""

        For number = 0 To 8
            columnletter = 75
            For number2 = 0 To 7
                cifra1 = 0
                cifra2 = 9
                posx = CType((imageGrid.Width / 8) * number2, Single)
                posy = CType((imageGrid.Height / 9) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                    Next
                    posx = CType((imageGrid.Width / 8) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                columnletter += 1
            Next
            rowletter -= 1
        Next

        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 8
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 82
        For row = 1 To 9
            For column = 1 To 8
                g.DrawString(Chr(74 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next

        g.Dispose()
    End Sub
    ''' <summary>
    ''' Same method on the North American map: 8 by 9 fields, A to H by R down to J, matching
    ''' PaintFieldsNORDAM.
    ''' </summary>
    Private Sub PaintSquaresNORDAM()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim columnletter As Short
        Dim column As Byte
        Dim rowletter As Short
        Dim row As Byte
        Dim referencefm As String = ""

        Dim squarecolumn As Byte
        Dim cifra1 As Short
        Dim cifra2 As Short
        Dim squarerow As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 90
        cellwidth = imageGrid.Width / 80
        For number = 1 To 80
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 90
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = 0
        posy = 0
        p.Dispose()
        p = Pens.Black
        'draw vertical lines (column)
        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 8
        For number = 1 To 8
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizzontal lines (rows)
        For number2 = 1 To 9
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        cellheight = imageGrid.Height / 90
        cellwidth = imageGrid.Width / 80
        posx = 0
        posy = 0
        rowletter = 82
        ' 65 is "A", so the field columns run A to H.
        columnletter = 65
        cifra1 = 0
        cifra2 = 0
        referencefm = ""
        cfm = ""
        ncfm = ""

        For number = 0 To 8
            columnletter = 65
            For number2 = 0 To 7
                cifra1 = 0
                cifra2 = 9
                posx = CType((imageGrid.Width / 8) * number2, Single)
                posy = CType((imageGrid.Height / 9) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                    Next
                    posx = CType((imageGrid.Width / 8) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                columnletter += 1
            Next
            rowletter -= 1
        Next

        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 8
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 82
        For row = 1 To 9
            For column = 1 To 8
                g.DrawString(Chr(AscW("A") - 1 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next

        g.Dispose()
    End Sub
    ''' <summary>
    ''' Same method on the South American map: 4 by 9 fields, E to H by K down to C, giving 40 by 90
    ''' squares.
    ''' </summary>
    Private Sub PaintSquaresSUDAM()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim columnletter As Short
        Dim column As Byte
        Dim rowletter As Short
        Dim row As Byte
        Dim referencefm As String = ""

        Dim squarecolumn As Byte
        Dim cifra1 As Short
        Dim cifra2 As Short
        Dim squarerow As Byte

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 90
        cellwidth = imageGrid.Width / 40
        For number = 1 To 40
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 90
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = 0
        posy = 0
        p.Dispose()
        p = Pens.Black
        'draw vertical lines (column)
        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 4
        For number = 1 To 4
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizzontal lines (rows)
        For number2 = 1 To 9
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        cellheight = imageGrid.Height / 90
        cellwidth = imageGrid.Width / 40
        posx = 0
        posy = 0
        ' 75 is "K" for the top row, and 69 is "E" for the leftmost column.
        rowletter = 75
        columnletter = 69
        cifra1 = 0
        cifra2 = 0
        referencefm = ""
        cfm = ""
        ncfm = ""

        For number = 0 To 8
            columnletter = 69
            For number2 = 0 To 3
                cifra1 = 0
                cifra2 = 9
                posx = CType((imageGrid.Width / 4) * number2, Single)
                posy = CType((imageGrid.Height / 9) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                    Next
                    posx = CType((imageGrid.Width / 4) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                columnletter += 1
            Next
            rowletter -= 1
        Next

        cellheight = imageGrid.Height / 9
        cellwidth = imageGrid.Width / 4
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 75
        For row = 1 To 9
            For column = 1 To 4
                g.DrawString(Chr(68 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next

        g.Dispose()
    End Sub
    ''' <summary>
    ''' Same method on the Oceania map: 9 by 12 fields in two blocks, N to R and then A to D, with
    ''' rows from N down to C, giving 90 by 120 squares. The first fill pass leaves secondblockx at
    ''' the x where the A to D fields begin.
    ''' </summary>
    Private Sub PaintSquaresOCEANIA()
        Dim g As Graphics = Graphics.FromImage(Me.imageGrid)
        Dim cfm As String
        Dim ncfm As String
        Dim p As Pen
        Dim number As Byte
        Dim number2 As Byte
        Dim cellwidth As Single = 0
        Dim cellheight As Single = 0
        Dim posx As Single = 0
        Dim posy As Single = 0
        Dim maxwidth As Single
        Dim maxheight As Single
        Dim columnletter As Short
        Dim column As Byte
        Dim rowletter As Short
        Dim row As Byte
        Dim referencefm As String = ""

        Dim squarecolumn As Byte
        Dim cifra1 As Short
        Dim cifra2 As Short
        Dim squarerow As Byte

        Dim secondblockx As Short

        cellheight = 0
        cellwidth = 0
        maxwidth = imageGrid.Width
        maxheight = imageGrid.Height
        p = New Pen(Color.LightGray)

        'draw vertical lines (columns)
        cellheight = imageGrid.Height / 120
        cellwidth = imageGrid.Width / 90
        For number = 1 To 90
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizontal lines (rows)
        posx = 0
        For number2 = 1 To 120
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next
        posx = 0
        posy = 0
        p.Dispose()
        p = Pens.Black
        'draw vertical lines (column)
        cellheight = imageGrid.Height / 12
        cellwidth = imageGrid.Width / 9
        For number = 1 To 9
            g.DrawLine(p, posx, 0, posx, maxheight)
            posx += cellwidth
        Next
        'draw horizzontal lines (rows)
        For number2 = 1 To 12
            g.DrawLine(p, 0, posy, maxwidth, posy)
            posy += cellheight
        Next

        cellheight = imageGrid.Height / 120
        cellwidth = imageGrid.Width / 90
        posx = 0
        posy = 0
        rowletter = 78
        columnletter = 78
        cifra1 = 0
        cifra2 = 0
        secondblockx = 0
        referencefm = ""
        cfm = ""
        ncfm = ""

        For number = 0 To 11
            columnletter = 78
            For number2 = 0 To 4
                cifra1 = 0
                cifra2 = 9
                posx = CType((imageGrid.Width / 9) * number2, Single)
                posy = CType((imageGrid.Height / 12) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                        ' After the last square of a field in the fifth column, this equals 5/9 of
                        ' the width rounded to a Short, 500 for a 900-pixel image. The second fill
                        ' pass starts from that final value.
                        secondblockx = CType(posx, Short)
                    Next
                    posx = CType((imageGrid.Width / 9) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                columnletter += 1
            Next
            rowletter -= 1
        Next

        ' The A to D block must run here, before the label loop below overwrites secondblockx.
        rowletter = 78
        For number = 0 To 11
            ' Column letters restart at A (65) for the right-hand block, and rows restart at N.
            columnletter = 65
            posx = secondblockx
            For number2 = 0 To 3
                cifra1 = 0
                cifra2 = 9
                ' The field origin is secondblockx plus whole field widths. For a 900-pixel image,
                ' field C (number2 2) starts at x 700.
                posx = CType(secondblockx + (imageGrid.Width / 9) * number2, Single)
                posy = CType((imageGrid.Height / 12) * number, Single)
                For squarerow = 1 To 10
                    For squarecolumn = 1 To 10
                        referencefm = CStr(cifra1 + cifra2)
                        If referencefm.Length < 2 Then
                            referencefm = "0" & referencefm
                        End If
                        cfm = Chr(columnletter) & Chr(rowletter) & referencefm & "cfm"
                        ncfm = Chr(columnletter) & Chr(rowletter) & referencefm & "ncfm"
                        If nReferenceList.Contains(cfm) Then
                            g.FillRectangle(Brushes.Lime, posx, posy, cellwidth, cellheight)
                        ElseIf nReferenceList.Contains(ncfm) Then
                            g.FillRectangle(Brushes.Red, posx, posy, cellwidth, cellheight)
                        Else
                            g.FillRectangle(Brushes.Transparent, posx, posy, cellwidth, cellheight)
                        End If
                        cifra1 += 10
                        posx += cellwidth
                    Next
                    posx = CType(secondblockx + (imageGrid.Width / 9) * number2, Single)
                    posy += cellheight
                    cifra1 = 0
                    cifra2 -= 1
                Next
                columnletter += 1
            Next
            rowletter -= 1
        Next

        cellheight = imageGrid.Height / 12
        cellwidth = imageGrid.Width / 9
        posx = cellwidth / 3
        posy = cellheight / 3
        rowletter = 78

        For row = 1 To 12
            For column = 1 To 5
                g.DrawString(Chr(77 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
                ' secondblockx is reused as the label offset. After five labels it is cellwidth / 3
                ' + 5 * cellwidth, 533 for a 900-pixel width, so the A to D labels keep the first
                ' block's inset.
                secondblockx = CType(posx, Short)
            Next
            rowletter -= 1
            posy += cellheight
            posx = cellwidth / 3
        Next

        ' The second label block starts where the first block's sixth column would be, at the
        ' offset left by the loop above.
        posy = cellheight / 3
        posx = secondblockx
        rowletter = 78

        For row = 1 To 12
            For column = 1 To 4
                g.DrawString(Chr(AscW("A") - 1 + column) & Chr(rowletter), New Font("Arial", 22, FontStyle.Bold), _
                 Brushes.LightGray, New Point(CType(posx, Integer), CType(posy, Integer)))
                posx += cellwidth
            Next
            rowletter -= 1
            posy += cellheight
            posx = secondblockx
        Next


        g.Dispose()
    End Sub

#End Region

#End Region

End Class
