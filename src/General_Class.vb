''' <summary>
''' Database access for the forms. The provider and the connection string come from the
''' connection string "Pelmerel" of the program's config.
''' </summary>
Public Module General_Class
    Private Function Factory() As Common.DbProviderFactory
        Return Common.DbProviderFactories.GetFactory(ConfigurationManager.ConnectionStrings("Pelmerel").ProviderName)
    End Function

    Private Function Open() As Common.DbConnection
        Dim Con As Common.DbConnection = Factory().CreateConnection()
        Con.ConnectionString = ConfigurationManager.ConnectionStrings("Pelmerel").ConnectionString
        Con.Open()
        Return Con
    End Function

    Private Function Command(ByVal Con As Common.DbConnection, ByVal Query As String, ByVal Params As Dictionary(Of String, Object)) As Common.DbCommand
        Dim Cmd As Common.DbCommand = Con.CreateCommand()
        Cmd.CommandText = Query
        If Params IsNot Nothing Then
            For Each P In Params
                Dim Param As Common.DbParameter = Cmd.CreateParameter()
                Param.ParameterName = P.Key
                Param.Value = If(P.Value, DBNull.Value)
                Cmd.Parameters.Add(Param)
            Next
        End If
        Return Cmd
    End Function

    ''' <summary>The first column of the first row; Nothing where there is none or it is NULL.</summary>
    Private Function Scalar(ByVal Query As String) As Object
        Using Con = Open()
            Dim Value As Object = Command(Con, Query, Nothing).ExecuteScalar()
            Return If(IsDBNull(Value), Nothing, Value)
        End Using
    End Function

    Public Function SingleString(ByVal Query As String) As String
        Return If(CStr(Scalar(Query)), "")
    End Function

    Public Function SingleInteger(ByVal Query As String) As Integer
        Return CInt(Scalar(Query))
    End Function

    ''' <summary>Runs a statement; on failure shows the database's error and gives False.</summary>
    Public Function Cmd_Execute(ByVal Query As String) As Boolean
        Try
            Using Con = Open()
                Command(Con, Query, Nothing).ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function Get_Datatable(ByVal Query As String, Optional ByVal Params As Dictionary(Of String, Object) = Nothing) As DataTable
        Dim DT As New DataTable
        Using Con = Open()
            Dim Adapter As Common.DbDataAdapter = Factory().CreateDataAdapter()
            Adapter.SelectCommand = Command(Con, Query, Params)
            Adapter.Fill(DT)
        End Using
        Return DT
    End Function

    ''' <summary>
    ''' Stores the bytes of the file at FilePath into Column of the row of Table that Condition
    ''' names. A file larger than MaxBytes is not stored. Mode is False at the only caller.
    ''' </summary>
    Public Sub WriteImage(ByVal FilePath As String, ByVal Column As String, ByVal Condition As String, ByVal Table As String, ByVal Mode As Boolean, ByVal MaxBytes As Long)
        Dim Bytes As Byte() = IO.File.ReadAllBytes(FilePath)
        If Bytes.Length > MaxBytes Then MsgBox("Image size exceeds " & MaxBytes \ 1024 & " KB; it was not stored") : Exit Sub
        Using Con = Open()
            Command(Con, "Update " & Table & " Set " & Column & "=@Image Where " & Condition, New Dictionary(Of String, Object) From {{"@Image", Bytes}}).ExecuteNonQuery()
        End Using
    End Sub

    Public Function Get_Image(ByVal Bytes As Byte()) As Image
        Return Image.FromStream(New IO.MemoryStream(Bytes))
    End Function
End Module
