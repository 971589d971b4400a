Option Strict Off
Option Explicit On

'''<summary>
'''The main window: the clients in a grid, where they are added, edited and deleted, and a button that saves them.
'''</summary>
Public Class FormClientes
    Inherits Global.System.Windows.Forms.Form

    ''' <summary>
    ''' Friend, so the tests reach the data set, the grid and the button.
    ''' </summary>
    Friend CadastroDataSet As New CadastroDataSet()
    Friend ClientesTableAdapter As New CadastroDataSetTableAdapters.ClientesTableAdapter()
    Friend ClientesDataGridView As New DataGridView()
    Friend WithEvents SalvarButton As New Button()

    Public Sub New()
        Me.Text = "Cadastro de Clientes"
        Me.Size = New Global.System.Drawing.Size(900, 500)
        Me.ClientesDataGridView.Dock = DockStyle.Fill
        Me.SalvarButton.Text = "Salvar"
        Me.SalvarButton.Dock = DockStyle.Bottom
        Me.Controls.Add(Me.ClientesDataGridView)
        Me.Controls.Add(Me.SalvarButton)
    End Sub

    Private Sub FormClientes_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The table is filled before it becomes the grid's data source, so the grid shows the
        ' stored clients as soon as it is bound.
        Me.ClientesTableAdapter.Fill(Me.CadastroDataSet.Clientes)
        Me.ClientesDataGridView.DataSource = Me.CadastroDataSet.Clientes
    End Sub

    Private Sub SalvarButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalvarButton.Click
        ' Commits the cell still being edited into its row; without it, the last value typed would
        ' not be in the table when Update reads the changes.
        Me.ClientesDataGridView.EndEdit()
        Try
            ' Update writes each added, changed and deleted row, and throws DBConcurrencyException
            ' when an update or delete finds that the stored values no longer match the ones read.
            Me.ClientesTableAdapter.Update(Me.CadastroDataSet.Clientes)
        Catch ex As DBConcurrencyException
            MessageBox.Show("O cliente foi alterado no banco desde que foi lido e não foi gravado.", Me.Text)
        End Try
    End Sub
End Class
