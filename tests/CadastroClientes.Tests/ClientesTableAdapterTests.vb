Imports CadastroClientes.CadastroDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' ClientesTableAdapter against the database that the program's config points at
' (the stand-in that the README's test command starts on a fresh database file).
Public Class ClientesTableAdapterTests

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so each test gets its own adapter.
    ''' </summary>
    Private ReadOnly adapter As New ClientesTableAdapter()

    Public Sub New()
        ProgramConfig.Load()
    End Sub

    Private Function Stored(nome As String) As DataRow
        ' Single fails unless exactly one stored row has the name, and the database keeps rows
        ' between tests, so each test inserts names that no other test uses.
        Return adapter.GetData().Select("nome = '" & nome & "'").Single()
    End Function

    <Fact>
    Public Sub Insert_grava_o_cliente()
        Assert.Equal(1, adapter.Insert("Ana", "Rua A, 1", "01000-000", "São Paulo", "11 99999-0000", Nothing, "ana@exemplo.com", Nothing, "obs"))
        Dim row As DataRow = Stored("Ana")
        ' The id comes from the database, so it is positive, unlike the negative ids (-1, -2, ...)
        ' that the table gives to rows added locally.
        Assert.True(CInt(row("id")) > 0)
        Assert.Equal("São Paulo", row("cidade"))
        Assert.Equal("ana@exemplo.com", row("email"))
        ' The Nothing passed for telefone is stored as NULL.
        Assert.True(row.IsNull("telefone"))
    End Sub

    <Fact>
    Public Sub Fill_limpa_a_tabela_so_com_ClearBeforeFill()
        adapter.Insert("Bruno", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim table As New CadastroDataSet.ClientesDataTable()
        ' This blank local row, with id -1, shows whether Fill keeps what the table held: with
        ' ClearBeforeFill False the count is the stored rows plus this one, and with True it is
        ' the stored rows alone.
        table.Rows.Add(table.NewRow())
        adapter.ClearBeforeFill = False
        Dim count As Integer = adapter.Fill(table)
        Assert.Equal(count + 1, table.Rows.Count)
        Assert.Equal(1, table.Select("nome = 'Bruno'").Length)
        adapter.ClearBeforeFill = True
        Assert.Equal(count, adapter.Fill(table))
        Assert.Equal(count, table.Rows.Count)
        Assert.Equal(count, adapter.GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub Update_so_grava_se_os_valores_originais_ainda_valem()
        adapter.Insert("Carla", "Rua C", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim id As Integer = CInt(Stored("Carla")("id"))
        ' The first nine arguments are the new values, and the next ten are the id and the values
        ' read before. The first call matches and changes one row; the second passes the same old
        ' values, which are stale now that nome is Carla Souza, and changes none.
        Assert.Equal(1, adapter.Update("Carla Souza", "Rua D", Nothing, "Recife", Nothing, Nothing, Nothing, Nothing, Nothing,
                                       id, "Carla", "Rua C", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(0, adapter.Update("Carla Lima", "Rua E", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                       id, "Carla", "Rua C", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Dim row As DataRow = Stored("Carla Souza")
        Assert.Equal(id, CInt(row("id")))
        Assert.Equal("Rua D", row("endereco"))
        Assert.Equal("Recife", row("cidade"))
    End Sub

    <Fact>
    Public Sub Delete_so_apaga_se_os_valores_originais_ainda_valem()
        adapter.Insert("Daniel", Nothing, "20000-000", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim id As Integer = CInt(Stored("Daniel")("id"))
        ' The original cep 30000-000 differs from the stored 20000-000, so nothing is deleted;
        ' with the right one, the row goes.
        Assert.Equal(0, adapter.Delete(id, "Daniel", Nothing, "30000-000", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(1, adapter.Delete(id, "Daniel", Nothing, "20000-000", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Empty(adapter.GetData().Select("id = " & id))
    End Sub

    <Fact>
    Public Sub Update_do_DataSet_grava_as_mudancas_e_recusa_o_que_mudou_no_banco()
        adapter.Insert("Eva", Nothing, Nothing, "Natal", Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Insert("Fabio", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim dataSet As New CadastroDataSet()
        adapter.Fill(dataSet.Clientes)
        Dim eva As DataRow = dataSet.Clientes.Select("nome = 'Eva'").Single()
        eva("cidade") = "Recife"
        dataSet.Clientes.Select("nome = 'Fabio'").Single().Delete()
        Dim novo As DataRow = dataSet.Clientes.NewRow()
        novo("nome") = "Gil"
        dataSet.Clientes.Rows.Add(novo)

        ' Three rows: Eva changed, Fabio deleted, Gil added.
        Assert.Equal(3, adapter.Update(dataSet))
        ' After the insert, Gil's local negative id is replaced by the id that the database gave
        ' it.
        Assert.Equal(CInt(Stored("Gil")("id")), CInt(novo("id")))
        Assert.Equal("Recife", Stored("Eva")("cidade"))
        Assert.Empty(adapter.GetData().Select("nome = 'Fabio'"))

        Dim id As Integer = CInt(eva("id"))
        ' This changes the stored row behind the data set, from Recife (the value the data set
        ' accepted after the save) to Olinda. The data set's Update then still expects Recife,
        ' finds no match and throws, and Olinda stays stored.
        Assert.Equal(1, adapter.Update("Eva", Nothing, Nothing, "Olinda", Nothing, Nothing, Nothing, Nothing, Nothing,
                                       id, "Eva", Nothing, Nothing, "Recife", Nothing, Nothing, Nothing, Nothing, Nothing))
        eva("cidade") = "Natal"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(dataSet))
        Assert.Equal("Olinda", Stored("Eva")("cidade"))
    End Sub
End Class
