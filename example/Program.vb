''' <summary>
''' Builds a CuentasDataSet in memory, adds two cuentas by their column values and marks the second
''' one's Titular as null. The table, not the arguments, supplies each Id, so the lookup uses the Id
''' read back from the row. Every row is then listed with its null check, and the whole set is
''' written to the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New CuentasDataSet
        Dim operador As New Guid("5b1f8c2e-3d4a-4e6b-9c7d-1a2b3c4d5e6f")
        Dim alta As New Date(2026, 12, 15)

        ds.Cuentas.AddCuentasRow(1, "Banco Nacion cuenta corriente", "Cuenta de la casa central", 11, operador,
                                 "Telmevik S.A.", New Date(2020, 3, 1), New Date(2030, 3, 1), 1,
                                 1500.5D, 2300D, 1200D, 2000D, 1, alta, operador, 1, alta, operador)
        Dim caja = ds.Cuentas.AddCuentasRow(2, "Caja chica", "Efectivo de la sucursal", 0, operador,
                                            "", New Date(2024, 7, 1), New Date(2034, 7, 1), 1,
                                            320D, 410.75D, 0D, 0D, 2, alta, operador, 2, alta, operador)
        caja.SetTitularNull()

        Dim encontrada = ds.Cuentas.FindById(caja.Id)
        Console.WriteLine("FindById({0}): {1}", caja.Id, encontrada.Nombre)

        For Each cuenta As CuentasDataSet.CuentasRow In ds.Cuentas
            Console.WriteLine("{0}  {1}  Titular empty: {2}", cuenta.Id, cuenta.Nombre, cuenta.IsTitularNull())
        Next

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
