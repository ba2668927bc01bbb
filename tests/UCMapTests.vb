Imports System.Drawing.Imaging
Imports System.IO
Imports System.Resources
Imports BBMaps4

''' <summary>
''' Drives UCMap as a host program does: New UCMap(award), LoadMaps, then the toolbar.
''' </summary>
Public Class UCMapTests

    Private Shared Function Strip(ByVal map As UCMap) As ToolStrip
        Return map.Controls.OfType(Of ToolStrip)().First()
    End Function

    Private Shared Function Combo(ByVal map As UCMap) As ToolStripComboBox
        Return CType(Strip(map).Items("cmbmapsloc"), ToolStripComboBox)
    End Function

    Private Shared Function BaseMap(ByVal resourceClass As String, ByVal name As String) As Bitmap
        Return CType(New ResourceManager("BBMaps4." & resourceClass, GetType(UCMap).Assembly).GetObject(name), Bitmap)
    End Function

    ''' <summary>
    ''' How many pixels of the given colour lie in the cell at column and row of a grid of
    ''' columns by rows cells.
    ''' </summary>
    Private Shared Function CountInCell(ByVal map As Bitmap, ByVal columns As Integer, ByVal rows As Integer, ByVal column As Integer, ByVal row As Integer, ByVal colour As Color) As Integer
        Dim count As Integer = 0
        For x As Integer = CInt(map.Width / columns * column) + 2 To CInt(map.Width / columns * (column + 1)) - 2
            For y As Integer = CInt(map.Height / rows * row) + 2 To CInt(map.Height / rows * (row + 1)) - 2
                If map.GetPixel(x, y).ToArgb() = colour.ToArgb() Then count += 1
            Next
        Next
        Return count
    End Function

    <Fact>
    Public Sub CreationShowsToolbarAndTheFieldsAndSquaresChoices()
        Dim map As New UCMap(UCMap.tipoAward.TOP_FIELDS_SQUARES)
        For Each name As String In {"btnzoomin", "btnzoomout", "btnsave"}
            Assert.NotNull(Strip(map).Items(name).Image)
        Next
        Assert.True(Combo(map).Available)
        Assert.Equal({"FIELDS WORLD", "FIELDS EUROPE", "FIELDS AFRICA", "FIELDS ASIA", "FIELDS NORTH AMERICA",
                      "FIELDS SOUTH AMERICA", "FIELDS OCEANIA", "SQUARES EUROPE", "SQUARES AFRICA", "SQUARES ASIA",
                      "SQUARES NORTH AMERICA", "SQUARES SOUTH AMERICA", "SQUARES OCEANIA"},
                     Combo(map).Items.Cast(Of String)().ToArray())

        Assert.False(Combo(New UCMap(UCMap.tipoAward.WAJA)).Available)

        ' An award type without a Case in LoadMaps builds no map, and has none to fit.
        Dim dxcc As New UCMap(UCMap.tipoAward.DXCC_MIXED)
        dxcc.LoadMaps(New ArrayList({"I"}))
        Assert.Null(dxcc.Viewer.Image)
    End Sub

    <Theory>
    <InlineData(UCMap.tipoAward.TPEA, "ResTPEA", "TPEA")>
    <InlineData(UCMap.tipoAward.WAJA, "ResWAJA", "WAJA")>
    <InlineData(UCMap.tipoAward.CANADAWARD, "ResCanada", "canada")>
    <InlineData(UCMap.tipoAward.WALA, "ResWala", "WALA")>
    <InlineData(UCMap.tipoAward.WASA, "ResWASA", "sweden")>
    <InlineData(UCMap.tipoAward.WAB, "ResWab", "WAB_map")>
    <InlineData(UCMap.tipoAward.WABP, "ResWABP", "WABP_map")>
    <InlineData(UCMap.tipoAward.RAAG, "ResRAAG", "RAAG_map")>
    <InlineData(UCMap.tipoAward.CCA, "ResCCA", "CCA_map")>
    <InlineData(UCMap.tipoAward.WAHUC, "ResWAHUC", "WAHUC_map")>
    <InlineData(UCMap.tipoAward.ROMANIA, "ResROMANIA", "RO_AWD")>
    <InlineData(UCMap.tipoAward.ATDA, "ResTURCHIA", "ATDA")>
    <InlineData(UCMap.tipoAward.OK_COUNTIES_AWARD, "ResCzech", "OK")>
    <InlineData(UCMap.tipoAward.SLOVENSKO, "ResSLOVENSKO", "OM")>
    Public Sub OverlayAwardShowsItsBaseMapFittedToThePanelHeight(ByVal award As UCMap.tipoAward, ByVal resourceClass As String, ByVal baseName As String)
        Dim map As New UCMap(award)
        Dim base As Bitmap = BaseMap(resourceClass, baseName)

        map.LoadMaps(New ArrayList({"NO_SUCH_REFERENCE"}))

        Assert.Equal(base.Size, map.Viewer.Image.Size)
        Dim panel As Panel = map.Controls.OfType(Of Panel)().First()
        Assert.Equal(CSng(panel.Height / base.Height - 0.1), map.Viewer.CurZoom, 4)
    End Sub

    <Fact>
    Public Sub FieldsAreColouredByConfirmationAndEachChoiceStartsFromAFreshMap()
        Dim map As New UCMap(UCMap.tipoAward.TOP_FIELDS_SQUARES)
        map.LoadMaps(New ArrayList({"JNcfm", "JNncfm", "KOncfm"}))

        ' World grid: 18 by 18, columns A to R from the left, rows R to A from the top.
        Dim world As Bitmap = CType(map.Viewer.Image, Bitmap)
        Assert.True(CountInCell(world, 18, 18, AscW("J") - 65, AscW("R") - AscW("N"), Color.Green) > 0)
        Assert.True(CountInCell(world, 18, 18, AscW("K") - 65, AscW("R") - AscW("O"), Color.Red) > 0)
        Assert.Equal(0, CountInCell(world, 18, 18, AscW("K") - 65, AscW("R") - AscW("O"), Color.Green))
        Assert.True(CountInCell(world, 18, 18, 0, 17, Color.LightGray) > 0)
        Assert.Equal(0, CountInCell(world, 18, 18, 0, 17, Color.Red) + CountInCell(world, 18, 18, 0, 17, Color.Green))

        ' A second LoadMaps, with the combo still on the world map, paints the new list.
        map.LoadMaps(New ArrayList({"JNcfm", "KOncfm", "AAcfm"}))
        Assert.True(CountInCell(CType(map.Viewer.Image, Bitmap), 18, 18, 0, 17, Color.Green) > 0)

        ' Europe grid: 5 by 6, columns H to L, rows R to M.
        Combo(map).SelectedIndex = 1
        Dim europe As Bitmap = CType(map.Viewer.Image, Bitmap)
        Assert.True(CountInCell(europe, 5, 6, AscW("K") - AscW("H"), AscW("R") - AscW("O"), Color.Red) > 0)
        Assert.True(CountInCell(europe, 5, 6, AscW("J") - AscW("H"), AscW("R") - AscW("N"), Color.Green) > 0)
        ' The world map's red KO label stood inside Europe's JQ, which is not listed.
        Assert.Equal(0, CountInCell(europe, 18, 18, AscW("K") - 65, AscW("R") - AscW("O"), Color.Red))
    End Sub

    <Fact>
    Public Sub SquaresAreFilledByConfirmation()
        Dim map As New UCMap(UCMap.tipoAward.TOP_FIELDS_SQUARES)
        map.LoadMaps(New ArrayList({"JN37cfm", "JN38ncfm"}))
        Combo(map).SelectedIndex = 7

        ' SQUARES EUROPE: 50 by 60 squares. Field JN is the third field column and the fifth field
        ' row; square "37" is its fourth column and the third row from its top.
        Dim europe As Bitmap = CType(map.Viewer.Image, Bitmap)
        Assert.Equal(Color.Lime.ToArgb(), europe.GetPixel(CInt(europe.Width / 50 * 23.5), CInt(europe.Height / 60 * 42.5)).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), europe.GetPixel(CInt(europe.Width / 50 * 23.5), CInt(europe.Height / 60 * 41.5)).ToArgb())
        ' Square "99", top right of JN, is not listed.
        Dim x As Integer = CInt(europe.Width / 50 * 29.5)
        Dim y As Integer = CInt(europe.Height / 60 * 40.5)
        Assert.Equal(BaseMap("ResFields", "EuropalargeWWL").GetPixel(x, y).ToArgb(), europe.GetPixel(x, y).ToArgb())
    End Sub

    <Fact>
    Public Sub ZoomButtonsStepByFiveHundredthsWithinTheirChecks()
        Dim map As New UCMap(UCMap.tipoAward.WAJA)
        map.LoadMaps(New ArrayList())
        Dim fitted As Single = map.Viewer.CurZoom

        Strip(map).Items("btnzoomin").PerformClick()
        Assert.Equal(fitted + 0.05F, map.Viewer.CurZoom, 4)
        Strip(map).Items("btnzoomout").PerformClick()
        Strip(map).Items("btnzoomout").PerformClick()
        Assert.Equal(fitted - 0.05F, map.Viewer.CurZoom, 4)

        ' The checks run before the step, so the step at a limit goes through and the next is refused.
        map.nZoom = 10
        Strip(map).Items("btnzoomin").PerformClick()
        Strip(map).Items("btnzoomin").PerformClick()
        Assert.Equal(10.05F, map.nZoom, 4)
        Assert.Equal(10.0F, map.Viewer.CurZoom, 4)
        map.nZoom = 0.1
        Strip(map).Items("btnzoomout").PerformClick()
        Strip(map).Items("btnzoomout").PerformClick()
        Assert.Equal(0.05F, map.nZoom, 4)
    End Sub

    ''' <summary>
    ''' Clicks Save Image and answers the file dialog from a timer while it is open: fileName is
    ''' typed in, then the named button is pressed.
    ''' </summary>
    Private Shared Sub SaveAnswering(ByVal map As UCMap, ByVal fileName As String, ByVal button As String)
        Dim answer As New Timer()
        answer.Interval = 200
        AddHandler answer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    Dim buttons = dialog.Controls.OfType(Of Button)()
                    If Not buttons.Any(Function(b) b.Text = "Save") Then Continue For
                    answer.Stop()
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "image.gif").Text = fileName
                    buttons.First(Function(b) b.Text = button).PerformClick()
                Next
            End Sub
        answer.Start()
        Strip(map).Items("btnsave").PerformClick()
        answer.Dispose()
    End Sub

    <Fact>
    Public Sub SaveWritesTheShownMapAsGifAndCancelWritesNothing()
        Dim map As New UCMap(UCMap.tipoAward.TPEA)
        map.LoadMaps(New ArrayList())
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim saved As String = Path.Combine(folder, "map.gif")
        Dim cancelled As String = Path.Combine(folder, "cancelled.gif")
        Try
            SaveAnswering(map, saved, "Save")
            Using written As Image = Image.FromFile(saved)
                Assert.Equal(ImageFormat.Gif, written.RawFormat)
                Assert.Equal(map.Viewer.Image.Size, written.Size)
            End Using

            File.Delete("image.gif")
            SaveAnswering(map, cancelled, "Cancel")
            Assert.Equal({saved}, Directory.GetFiles(folder))
            ' The dialog's own default name, which a save after Cancel would have used.
            Assert.False(File.Exists("image.gif"))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
