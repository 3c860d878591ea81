''' <summary>
''' Builds two movements for one customer, an invoice of 1500 on the Debe side and a receipt of 1000
''' on the Haber side. It writes the table to an XML file in the temp folder with the schema
''' embedded, then reads it into a fresh data set and prints each row's Id, Concepto, Debe and
''' Haber.
''' </summary>
Module Program
    Sub Main()
        Dim cliente As Guid = Guid.NewGuid()
        Dim operador As Guid = Guid.NewGuid()
        Dim ds As New ClientesMovimientoDataSet()
        ds.ClientesMovimiento.AddClientesMovimientoRow(cliente, 1, Guid.NewGuid(), "Factura A-0001", 1500D, 0D, "", Date.Today, Date.Now, 1, operador, Date.Now, 1, operador)
        ds.ClientesMovimiento.AddClientesMovimientoRow(cliente, 2, Guid.NewGuid(), "Recibo X-0001", 0D, 1000D, "Pago parcial", Date.Today, Date.Now, 1, operador, Date.Now, 1, operador)

        Dim archivo As String = Path.Combine(Path.GetTempPath(), "ClientesMovimiento.xml")
        ds.WriteXml(archivo, XmlWriteMode.WriteSchema)

        Dim leido As New ClientesMovimientoDataSet()
        leido.ReadXml(archivo)
        For Each fila As ClientesMovimientoDataSet.ClientesMovimientoRow In leido.ClientesMovimiento
            Console.WriteLine("{0}  {1,-16} Debe {2,10:N2}  Haber {3,10:N2}", fila.Id, fila.Concepto, fila.Debe, fila.Haber)
        Next
    End Sub
End Module
