''' <summary>
''' The data module: one open database, the current reader and the state the screens share.
''' </summary>
Module Module1
    Public MyReader As Mono.Data.Sqlite.SqliteDataReader
    Public qsnCountr As Integer
    Public ok As String
    Public FQ As String
    Public Const BACKSPACE As Char = ChrW(8)
    Friend database As AccessDatabase

    ''' <summary>
    ''' The program's database, beside the program, made from Database.sql when it is absent.
    ''' </summary>
    Function Db() As AccessDatabase
        If database Is Nothing Then
            Using script As New IO.StreamReader(GetType(Module1).Assembly.GetManifestResourceStream("Database.sql"))
                database = New AccessDatabase(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Module1).Assembly.Location), "Remedies.db"), script.ReadToEnd())
            End Using
        End If
        Return database
    End Function

    ''' <summary>
    ''' The calls below take the values of the ? marks in sql, in order.
    ''' </summary>
    Sub executereader(ByVal sql As String, ByVal ParamArray values() As Object)
        If MyReader IsNot Nothing Then MyReader.Close()
        MyReader = Db.Command(sql, values).ExecuteReader()
    End Sub

    Sub executenonquery(ByVal sql As String, ByVal ParamArray values() As Object)
        Db.Command(sql, values).ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The first column of the first row as a number; NULL reads as 0.
    ''' </summary>
    Function execute_scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim value As Object = Db.Command(sql, values).ExecuteScalar()
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Return CInt(value)
    End Function

    Sub entry_combo(ByVal sql As String, ByVal combo As ComboBox)
        Using reader = Db.Command(sql).ExecuteReader()
            While reader.Read
                combo.Items.Add(reader(0).ToString())
            End While
        End Using
    End Sub

    Sub entry_toolcombo(ByVal sql As String, ByVal combo As ToolStripComboBox)
        entry_combo(sql, combo.ComboBox)
    End Sub

    ''' <summary>
    ''' True for the digits 0-9 and for Backspace.
    ''' </summary>
    Function IsNumber(ByVal c As Char) As Boolean
        Return (c >= "0"c AndAlso c <= "9"c) OrElse c = BACKSPACE
    End Function
End Module
