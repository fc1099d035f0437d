''' <summary>
''' Builds a typed receipt set with three rows and looks the first one up by its key. Two rows are
''' filled through the full-argument add, and one has only Id, Numero and Total set. The set is then
''' written to an XML file in the temp folder, read into a fresh set, and each row read back is
''' printed.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New RecibosDataSet()
        Dim operador As Guid = Guid.NewGuid()
        Dim primero As Guid = Guid.NewGuid()
        ds.Recibos.AddRecibosRow(primero, 1, "RC", 1, "0001-00000001", #2026-12-31#, #2026-12-01 10:30:00#, 1500.5D, 10, operador, operador, #2026-12-01 09:00:00#, 1, #2026-12-01 09:00:00#, 1, operador)
        ds.Recibos.AddRecibosRow(Guid.NewGuid(), 1, "RC", 1, "0001-00000002", #2026-12-31#, #2026-12-02 11:00:00#, 320D, 10, operador, operador, #2026-12-02 09:00:00#, 1, #2026-12-02 09:00:00#, 1, operador)
        ' Columns not assigned on this row stay empty, so Describe must test them before reading.
        Dim tercero As RecibosDataSet.RecibosRow = ds.Recibos.NewRecibosRow()
        tercero.Id = Guid.NewGuid()
        tercero.Numero = "0001-00000003"
        tercero.Total = 75.25D
        ds.Recibos.AddRecibosRow(tercero)

        Console.WriteLine("Found by Id: " & Describe(ds.Recibos.FindById(primero)))

        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "recibos.xml")
        ds.WriteXml(file)
        Dim read As New RecibosDataSet()
        read.ReadXml(file)
        Console.WriteLine("Read back from " & file & ":")
        For Each row As RecibosDataSet.RecibosRow In read.Recibos
            Console.WriteLine("  " & Describe(row))
        Next
    End Sub

    Private Function Describe(ByVal row As RecibosDataSet.RecibosRow) As String
        ' Reading an empty field through its typed property throws, so each field is checked
        ' first; the third row prints "(empty)" for FechaPago.
        Dim numero As String = If(row.IsNumeroNull(), "(empty)", row.Numero)
        Dim fechaPago As String = If(row.IsFechaPagoNull(), "(empty)", row.FechaPago.ToString("yyyy-MM-dd HH:mm"))
        Dim total As String = If(row.IsTotalNull(), "(empty)", row.Total.ToString("0.00"))
        Return "Numero " & numero & ", FechaPago " & fechaPago & ", Total " & total
    End Function

End Module
