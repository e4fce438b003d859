' The rules and branches that the jobs rest on.
Public Class RuleTests
    <Theory>
    <InlineData("TipoCuentaId")>
    <InlineData("Nombre")>
    <InlineData("FechaApertura")>
    <InlineData("EstadoId")>
    <InlineData("SucursalAltaId")>
    <InlineData("FechaAlta")>
    <InlineData("OperadorAltaId")>
    Public Sub RequiredColumnsRefuseARowWithoutThem(columna As String)
        Dim ds As New CuentasDataSet
        ' A complete row is added first, so the count after the failed add shows that exactly one
        ' row was rejected.
        ds.Cuentas.AddCuentasRow(NewCuenta(ds.Cuentas, "Completa"))
        Dim incompleta = NewCuenta(ds.Cuentas, "Incompleta")
        ' The untyped indexer lets one required column, chosen by name, be set to DBNull.
        incompleta(columna) = DBNull.Value

        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Cuentas.AddCuentasRow(incompleta))
        Assert.Equal(1, ds.Cuentas.Count)
    End Sub

    <Fact>
    Public Sub IdIsReadOnlyInTheTableAndUnique()
        Dim ds = TwoCuentas()

        Dim e = Assert.Throws(Of ReadOnlyException)(Sub() ds.Cuentas(0).Id = 7)
        Assert.Equal("Column 'Id' is read only.", e.Message)
        Dim repetida = NewCuenta(ds.Cuentas, "Repetida")
        ' The row is still detached, so setting Id works here; the clash with the -2 of Caja
        ' surfaces only on adding.
        repetida.Id = -2
        Assert.Throws(Of ConstraintException)(Sub() ds.Cuentas.AddCuentasRow(repetida))
        Assert.Equal(2, ds.Cuentas.Count)
    End Sub

    <Fact>
    Public Sub ExcludeSchemaRoundTripsBringTheRowsBack()
        Dim ds = TwoCuentas()
        ' With the schema left out of the serialized form, the receiving typed set must supply its
        ' own.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        AssertTwoCuentas(XmlRoundTrip(ds).Cuentas)
        AssertTwoCuentas(BinaryRoundTrip(ds).Cuentas)
    End Sub

    <Fact>
    Public Sub TableSettingsThatDifferFromTheDataSetTravel()
        Dim ds = TwoCuentas()
        ds.Cuentas.Locale = New Globalization.CultureInfo("es-AR")
        ds.Cuentas.CaseSensitive = True

        Dim copia = BinaryRoundTrip(ds)

        Assert.Equal("es-AR", copia.Cuentas.Locale.Name)
        Assert.True(copia.Cuentas.CaseSensitive)
        ' Only the table's settings were changed, so the set's CaseSensitive stays false on the
        ' copy.
        Assert.False(copia.CaseSensitive)
        AssertTwoCuentas(copia.Cuentas)
    End Sub

    <Fact>
    Public Sub LoneTableTravelsThroughTheBinaryFormatter()
        Dim table = BinaryRoundTrip(TwoCuentas().Cuentas)

        AssertTwoCuentas(table)
        ' After deserialization the typed column property must point at the deserialized column.
        Assert.Same(table.Columns("Nombre"), table.NombreColumn)
    End Sub

    <Fact>
    Public Sub PublishedSchemaIsAddedOnce()
        Dim set1 As New XmlSchemaSet

        CuentasDataSet.GetTypedDataSetSchema(set1)
        ' The second call must not add a second schema, as Assert.Single checks.
        CuentasDataSet.GetTypedDataSetSchema(set1)
        Dim type = CuentasDataSet.CuentasDataTable.GetTypedTableSchema(set1)

        Dim schema = Assert.Single(set1.Schemas().Cast(Of XmlSchema)())
        Assert.Equal("http://tempuri.org/CuentasDataSet.xsd", schema.TargetNamespace)
        ' The table's schema type carries a fixed tableTypeName attribute naming the typed table
        ' class.
        Assert.Contains(type.Attributes.Cast(Of XmlSchemaAttribute)(),
                        Function(a) a.Name = "tableTypeName" AndAlso a.FixedValue = "CuentasDataTable")
    End Sub

    <Fact>
    Public Sub RemovingTheTableLeavesCuentasEmpty()
        Dim ds As New CuentasDataSet

        ds.Tables.Remove("Cuentas")

        ' The typed property follows the Tables collection, so it gives Nothing once the table is
        ' gone.
        Assert.Null(ds.Cuentas)
    End Sub
End Class
