Imports System.ComponentModel
Imports System.Data
Imports System.Data.OleDb

' Table adapters of frasiDataSet: each fills its typed table from frasi.mdb through OleDb.
Namespace frasiDataSetTableAdapters

    ''' <summary>What the adapters share: the connection string, ClearBeforeFill and the fill.</summary>
    Public MustInherit Class FrasiTableAdapter
        Inherits Component

        Public Const ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>Fills the table with the rows of the select; values bind to its ? in order.
        ''' Returns the number of rows added.</summary>
        Protected Function FillWith(table As DataTable, sql As String, ParamArray values() As Object) As Integer
            Using conn As New OleDbConnection(ConnectionString)
                Dim cmd As New OleDbCommand(sql, conn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("?", v)
                Next
                If ClearBeforeFill Then table.Clear()
                Return New OleDbDataAdapter(cmd).Fill(table)
            End Using
        End Function
    End Class

    Public Class PAROLETableAdapter
        Inherits FrasiTableAdapter

        Public Function Fill(dataTable As frasiDataSet.PAROLEDataTable) As Integer
            Return FillWith(dataTable, "select * from PAROLE")
        End Function

        ''' <summary>The words that match the LIKE pattern.</summary>
        Public Function Parola(dataTable As frasiDataSet.PAROLEDataTable, pattern As String) As Integer
            Return FillWith(dataTable, "select * from PAROLE where PAROLA like ?", pattern)
        End Function

        ''' <summary>The words whose example sentence matches the LIKE pattern.</summary>
        Public Function ese(dataTable As frasiDataSet.PAROLEDataTable, pattern As String) As Integer
            Return FillWith(dataTable, "select * from PAROLE where ESE like ?", pattern)
        End Function
    End Class

    Public Class sinonimiTableAdapter
        Inherits FrasiTableAdapter

        Public Function Fill(dataTable As frasiDataSet.sinonimiDataTable) As Integer
            Return FillWith(dataTable, "select * from sinonimi")
        End Function
    End Class

    Public Class contrariTableAdapter
        Inherits FrasiTableAdapter

        Public Function Fill(dataTable As frasiDataSet.contrariDataTable) As Integer
            Return FillWith(dataTable, "select * from contrari")
        End Function
    End Class

    ' Named by TableAdapterManager; nothing fills these tables.
    Public Class acrosticiTableAdapter
        Inherits FrasiTableAdapter
    End Class

    Public Class espressioniTableAdapter
        Inherits FrasiTableAdapter
    End Class

    Public Class protagonistiTableAdapter
        Inherits FrasiTableAdapter
    End Class

    Public Class verbiTableAdapter
        Inherits FrasiTableAdapter
    End Class

    ''' <summary>Holds the adapters vocapiù's designer gives it; the program saves nothing.</summary>
    Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property acrosticiTableAdapter As acrosticiTableAdapter
        Public Property contrariTableAdapter As contrariTableAdapter
        Public Property espressioniTableAdapter As espressioniTableAdapter
        Public Property PAROLETableAdapter As PAROLETableAdapter
        Public Property protagonistiTableAdapter As protagonistiTableAdapter
        Public Property sinonimiTableAdapter As sinonimiTableAdapter
        Public Property verbiTableAdapter As verbiTableAdapter
    End Class

End Namespace
