''' <summary>
''' Hosts one UCMap the way a host program does: Example.exe AWARD [KEY ...], for instance
''' Example.exe TOP_FIELDS_SQUARES JNcfm KOncfm JN37cfm JN38ncfm.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim award As BBMaps4.UCMap.tipoAward = CType([Enum].Parse(GetType(BBMaps4.UCMap.tipoAward), args(0)), BBMaps4.UCMap.tipoAward)
        Dim form As New Form()
        form.Text = args(0)
        form.ClientSize = New Drawing.Size(900, 600)
        Dim map As New BBMaps4.UCMap(award)
        map.Dock = DockStyle.Fill
        form.Controls.Add(map)
        map.LoadMaps(New ArrayList(args.Skip(1).ToArray()))
        Application.Run(form)
    End Sub

End Module
