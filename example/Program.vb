' Loads a REP_VTAS_PROV XML file, as the dataset's WriteXml gives it, and prints one line per row.
Module Program
    Sub Main(ByVal args As String())
        ' Exactly one argument, the XML path, is accepted; any other count prints usage and exits
        ' with code 2 before a dataset is created.
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- <file.xml>")
            Environment.Exit(2)
        End If
        Dim ds As New REP_VTAS_PROVDataSet()
        ' ReadXml fills the typed table from the file; a field absent from a row's element is left
        ' null in that row.
        ds.ReadXml(args(0))
        For Each row As REP_VTAS_PROVDataSet.REP_VTAS_PROVRow In ds.REP_VTAS_PROV
            ' The typed getters throw on a null field, so each Is…Null check guards its property,
            ' and a null is printed as an empty column between the separators.
            Console.WriteLine(String.Join(" | ", New String() {
                If(row.IsCodTipoNull(), "", row.CodTipo.ToString()),
                If(row.IsDesc1Null(), "", row.Desc1),
                If(row.IsDesc2Null(), "", row.Desc2),
                If(row.IsLibro_IdNull(), "", row.Libro_Id.ToString()),
                If(row.IsTituloNull(), "", row.Titulo),
                If(row.IsAutorNull(), "", row.Autor),
                If(row.IsvpNull(), "", row.vp.ToString()),
                If(row.IsvcNull(), "", row.vc.ToString())}))
        Next
    End Sub
End Module
