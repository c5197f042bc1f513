' Fills a price list, saves it as XML with its schema, loads it into a new dataset and prints each row.
Module Program
    Sub Main()
        Dim prices As New PRECIOSACTlpc3DataSet()
        ' The seven values go in column order, name first and the byte field last; the second row
        ' is built field by field instead and stays detached until it is added.
        prices.PRECIOSACTlpc3.AddPRECIOSACTlpc3Row("Bono Tesoro 2030", 98.5D, 99.25D, 99.1F, 98.4F, New Date(2026, 12, 17), CByte(1))
        Dim row = prices.PRECIOSACTlpc3.NewPRECIOSACTlpc3Row()
        row.NombreTitulo = "Accion Ejemplo"
        row.PrecioCompraTitulo = 12.4D
        row.PrecioVentaTitulo = 12.75D
        row.PrcVta1 = 12.8F
        row.PrcComp = 12.35F
        row.FeGr = New Date(2026, 12, 18)
        row.SucGr = CByte(2)
        prices.PRECIOSACTlpc3.AddPRECIOSACTlpc3Row(row)

        ' WriteXml leaves the stream at its end, so the position reset is what lets ReadXml see
        ' the data at all.
        Dim stream As New MemoryStream()
        ' WriteSchema embeds the schema, so the reading dataset gets the column types and not just
        ' text values.
        prices.WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim loaded As New PRECIOSACTlpc3DataSet()
        loaded.ReadXml(stream)

        For Each r As PRECIOSACTlpc3DataSet.PRECIOSACTlpc3Row In loaded.PRECIOSACTlpc3
            ' FeGr is printed as year-month-day only, which drops any time part.
            Console.WriteLine(String.Join(" | ", r.NombreTitulo, r.PrecioCompraTitulo, r.PrecioVentaTitulo,
                                          r.PrcVta1, r.PrcComp, r.FeGr.ToString("yyyy-MM-dd"), r.SucGr))
        Next
    End Sub
End Module
