Option Strict Off
Option Explicit On

'''<summary>
'''The typed DataSet that ClientesTableAdapter fills and saves: the table Clientes.
'''</summary>
Partial Public Class CadastroDataSet
    Inherits Global.System.Data.DataSet

    Private tableClientes As ClientesDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "CadastroDataSet"
        Me.tableClientes = New ClientesDataTable()
        Me.Tables.Add(Me.tableClientes)
    End Sub

    Public ReadOnly Property Clientes() As ClientesDataTable
        Get
            Return Me.tableClientes
        End Get
    End Property

    '''<summary>
    '''The Clientes table: id, the key that the database fills, and nine strings that may be null.
    '''</summary>
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Clientes")
            Dim columnid As Global.System.Data.DataColumn = Me.Columns.Add("id", GetType(Integer))
            columnid.AutoIncrement = True
            columnid.AutoIncrementSeed = -1
            columnid.AutoIncrementStep = -1
            columnid.AllowDBNull = False
            columnid.ReadOnly = True
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnid}
            For Each nome As String In New String() {"nome", "endereco", "cep", "cidade", "celular", "telefone", "email", "contato", "obs"}
                Me.Columns.Add(nome, GetType(String))
            Next
        End Sub
    End Class
End Class
