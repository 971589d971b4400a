Imports CadastroClientes.CadastroDataSetTableAdapters

' The main window, as the program starts it, against the database that the program's config points at.
Public Class FormClientesTests

    Public Sub New()
        ProgramConfig.Load()
    End Sub

    <Fact>
    Public Sub A_janela_lista_os_clientes_e_salva_um_cliente_novo()
        Dim adapter As New ClientesTableAdapter()
        adapter.Insert("Helena", Nothing, Nothing, "Manaus", Nothing, Nothing, Nothing, Nothing, Nothing)
        Using form As New FormClientes()
            ' Show raises Load, which fills the table and binds the grid, so the grid's rows can
            ' be read at once.
            form.Show()
            Dim nomes As List(Of Object) = form.ClientesDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells("nome").Value).ToList()
            Assert.Contains("Helena", nomes)

            Dim novo As DataRow = form.CadastroDataSet.Clientes.NewRow()
            novo("nome") = "Igor"
            form.CadastroDataSet.Clientes.Rows.Add(novo)
            ' PerformClick runs SalvarButton_Click. The save writes Igor and puts the database's
            ' id into the local row, which the assertion compares with the stored one.
            form.SalvarButton.PerformClick()
            Assert.Equal(CInt(novo("id")), CInt(adapter.GetData().Select("nome = 'Igor'").Single()("id")))
        End Using
    End Sub
End Class
