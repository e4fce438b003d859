' One test for each job of the library, through CuentasDataSet as a back end uses it.
Public Class JobTests
    <Fact>
    Public Sub Job1_RegistersCuentasWithTypedValuesAndTheNextId()
        Dim ds As New CuentasDataSet
        Dim banco = AddCuenta(ds.Cuentas, "Banco")
        Dim caja = NewCuenta(ds.Cuentas, "Caja")
        ' The detached row from NewCuenta joins the table here, and its Id is expected to follow
        ' Banco's, counting down from -1.
        ds.Cuentas.AddCuentasRow(caja)

        Assert.Equal(-1, banco.Id)
        Assert.Equal(-2, caja.Id)
        ' CObj makes the expected array an Object array, so values of mixed types are compared one
        ' by one in the parameter order of AddCuentasRow.
        Assert.Equal({CObj(1), "Banco", "Cuenta corriente", 11, Operador, "Telmevik S.A.", New Date(2020, 3, 1),
                      New Date(2030, 3, 1), 2, 10.5D, 20.25D, 5D, 15D, 3, Alta, Operador, 4, Alta.AddDays(1), Guid.Empty},
                     {banco.TipoCuentaId, banco.Nombre, banco.Descripcion, banco.BancoPropioId, banco.OperadorId,
                      banco.Titular, banco.FechaApertura, banco.FechaCierre, banco.EstadoId, banco.Debitos, banco.Creditos,
                      banco.DebitosConciliado, banco.CreditosConciliado, banco.SucursalAltaId, banco.FechaAlta,
                      banco.OperadorAltaId, banco.SucursalModificacionId, banco.FechaModificacion, banco.OperadorModificacionId})
        Assert.Equal("Caja", caja.Nombre)
        Assert.Equal(5, caja.SucursalAltaId)
    End Sub

    <Fact>
    Public Sub Job2_FindsAndListsCuentas()
        Dim ds = TwoCuentas()

        Assert.Equal("Caja", ds.Cuentas.FindById(-2).Nombre)
        ' A key with no row gives Nothing rather than throwing.
        Assert.Null(ds.Cuentas.FindById(-3))
        Assert.Equal(2, ds.Cuentas.Count)
        Assert.Equal("Banco", ds.Cuentas(0).Nombre)
        Assert.Equal(-2, ds.Cuentas(1).Id)
        Dim nombres As New List(Of String)
        For Each cuenta As CuentasDataSet.CuentasRow In ds.Cuentas
            nombres.Add(cuenta.Nombre)
        Next
        Assert.Equal({"Banco", "Caja"}, nombres)
    End Sub

    <Fact>
    Public Sub Job3_EmptyOptionalFieldIsToldAndFailsClearlyOnRead()
        Dim cuenta = AddCuenta(New CuentasDataSet().Cuentas, "Banco")

        cuenta.SetTitularNull()

        Assert.True(cuenta.IsTitularNull())
        ' Once null, the typed getter throws instead of returning an empty value, so callers check
        ' IsTitularNull first; assigning a value clears the null again.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() cuenta.Titular)
        Assert.Equal("The value for column 'Titular' in table 'Cuentas' is DBNull.", e.Message)
        cuenta.Titular = "Otro titular"
        Assert.False(cuenta.IsTitularNull())
    End Sub

    <Fact>
    Public Sub Job4_ChangeAndRemoveRaiseTheTypedEvents()
        Dim ds = TwoCuentas()
        Dim cuenta = ds.Cuentas(0)
        Dim seen As New List(Of String)
        ' Each handler records only events for this row; the expected list shows each Changing
        ' coming before its Changed and Deleting before Deleted.
        AddHandler ds.Cuentas.CuentasRowChanging, Sub(s, e) If e.Row Is cuenta Then seen.Add("Changing " & e.Action.ToString())
        AddHandler ds.Cuentas.CuentasRowChanged, Sub(s, e) If e.Row Is cuenta Then seen.Add("Changed " & e.Action.ToString())
        AddHandler ds.Cuentas.CuentasRowDeleting, Sub(s, e) If e.Row Is cuenta Then seen.Add("Deleting " & e.Action.ToString())
        AddHandler ds.Cuentas.CuentasRowDeleted, Sub(s, e) If e.Row Is cuenta Then seen.Add("Deleted " & e.Action.ToString())

        cuenta.Nombre = "Banco renombrado"
        ds.Cuentas.RemoveCuentasRow(cuenta)

        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        ' A count of 1 shows the row left the table, since a row only marked deleted would still
        ' be counted.
        Assert.Equal(1, ds.Cuentas.Count)
    End Sub

    <Fact>
    Public Sub Job5_CopiesKeepTheTypedSchema()
        Dim ds = TwoCuentas()

        Dim clone = Assert.IsType(Of CuentasDataSet)(ds.Clone())
        ' Clone copies only the schema, yet the typed Cuentas property must point at the cloned
        ' table.
        Assert.Equal(0, clone.Cuentas.Count)
        Assert.Same(clone.Tables("Cuentas"), clone.Cuentas)
        AssertTwoCuentas(Assert.IsType(Of CuentasDataSet)(ds.Copy()).Cuentas)
        ' GetChanges returns both rows because they were added and never accepted.
        AssertTwoCuentas(Assert.IsType(Of CuentasDataSet)(ds.GetChanges()).Cuentas)
        Dim table = Assert.IsType(Of CuentasDataSet.CuentasDataTable)(ds.Cuentas.Clone())
        ' The typed column properties of the cloned table must refer to its own columns.
        Assert.Same(table.Columns("Nombre"), table.NombreColumn)
        AssertTwoCuentas(Assert.IsType(Of CuentasDataSet.CuentasDataTable)(ds.Cuentas.Copy()))
    End Sub

    <Fact>
    Public Sub Job6_TravelsAsXml()
        Dim ds = TwoCuentas()
        AssertTwoCuentas(XmlRoundTrip(ds).Cuentas)

        Dim file As New StringWriter
        ' WriteXml here writes data without a schema; ReadXml into a new CuentasDataSet works
        ' because the typed set carries its schema itself.
        ds.WriteXml(file)
        Dim leida As New CuentasDataSet
        leida.ReadXml(New StringReader(file.ToString()))
        AssertTwoCuentas(leida.Cuentas)
    End Sub

    <Fact>
    Public Sub Job7_TravelsThroughTheBinaryFormatter()
        AssertTwoCuentas(BinaryRoundTrip(TwoCuentas()).Cuentas)
    End Sub
End Class
