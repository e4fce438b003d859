' Shared by the tests: cuentas of known values and the two round trips that jobs 6 and 7 rest on.
Module Cuentas
    ''' <summary>
    ''' Every expected value in the tests is compared against these two, so changing one moves the
    ''' expectations with it.
    ''' </summary>
    Public ReadOnly Operador As New Guid("5b1f8c2e-3d4a-4e6b-9c7d-1a2b3c4d5e6f")
    Public ReadOnly Alta As New Date(2026, 12, 15)

    Function AddCuenta(table As CuentasDataSet.CuentasDataTable, nombre As String) As CuentasDataSet.CuentasRow
        ' Values go in the column order of AddCuentasRow with no Id, which the table assigns; the
        ' modificacion columns get a later date and an empty Guid so they differ from the alta
        ' ones.
        Return table.AddCuentasRow(1, nombre, "Cuenta corriente", 11, Operador, "Telmevik S.A.", New Date(2020, 3, 1),
                                   New Date(2030, 3, 1), 2, 10.5D, 20.25D, 5D, 15D, 3, Alta, Operador, 4, Alta.AddDays(1), Guid.Empty)
    End Function

    Function TwoCuentas() As CuentasDataSet
        Dim ds As New CuentasDataSet
        ' Banco goes in first, so in a fresh table it gets Id -1 and Caja gets -2, as
        ' AssertTwoCuentas expects.
        AddCuenta(ds.Cuentas, "Banco")
        AddCuenta(ds.Cuentas, "Caja")
        Return ds
    End Function

    ' A new, detached row with the seven required columns set.
    Function NewCuenta(table As CuentasDataSet.CuentasDataTable, nombre As String) As CuentasDataSet.CuentasRow
        Dim row = table.NewCuentasRow()
        row.TipoCuentaId = 2
        row.Nombre = nombre
        row.FechaApertura = New Date(2024, 7, 1)
        row.EstadoId = 1
        row.SucursalAltaId = 5
        row.FechaAlta = Alta
        row.OperadorAltaId = Operador
        Return row
    End Function

    Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter
        Using stream As New MemoryStream
            formatter.Serialize(stream, value)
            ' Rewinding to the start is needed, or Deserialize would begin reading at the end of
            ' what was just written.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    Function XmlRoundTrip(ds As CuentasDataSet) As CuentasDataSet
        Dim serializer As New XmlSerializer(GetType(CuentasDataSet))
        Using writer As New StringWriter
            serializer.Serialize(writer, ds)
            ' The reader works on the finished text, so the result is a new set built only from
            ' the serialized form.
            Return CType(serializer.Deserialize(New StringReader(writer.ToString())), CuentasDataSet)
        End Using
    End Function

    ' The two cuentas of TwoCuentas, back as typed rows with their values.
    Sub AssertTwoCuentas(table As CuentasDataSet.CuentasDataTable)
        Dim rows = table.Cast(Of CuentasDataSet.CuentasRow)().ToArray()
        Assert.Equal({-1, -2}, rows.Select(Function(r) r.Id))
        Assert.Equal({"Banco", "Caja"}, rows.Select(Function(r) r.Nombre))
        Assert.All(rows, Sub(r) Assert.Equal(10.5D, r.Debitos))
        Assert.All(rows, Sub(r) Assert.Equal(Operador, r.OperadorAltaId))
        ' Lookup by key checks that the received table can still find rows by their key, not only
        ' list them.
        Assert.Equal("Banco", table.FindById(-1).Nombre)
    End Sub
End Module
