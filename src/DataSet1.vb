''' <summary>
''' The print screens' dataset: the table Prnt (Qsn, L, Ans, Nme, Mbl, Id).
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public ReadOnly Prnt As New DataTable("Prnt")

    Public Sub New()
        For Each column As String In {"Qsn", "L", "Ans", "Nme", "Mbl"}
            Prnt.Columns.Add(column)
        Next
        Prnt.Columns.Add("Id", GetType(Integer))
        Tables.Add(Prnt)
    End Sub
End Class

Namespace DataSet1TableAdapters
    ''' <summary>
    ''' Loads the Prnt rows of the program's database into DataSet1.Prnt.
    ''' </summary>
    Public Class PrntTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(ByVal table As DataTable) As Integer
            If ClearBeforeFill Then table.Clear()
            Using reader = Db.Command("Select Qsn,L,Ans,Nme,Mbl,Id from Prnt order by Id").ExecuteReader()
                While reader.Read
                    table.Rows.Add(reader("Qsn"), reader("L"), reader("Ans"), reader("Nme"), reader("Mbl"), reader("Id"))
                End While
            End Using
            Return table.Rows.Count
        End Function
    End Class
End Namespace
