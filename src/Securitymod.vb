''' <summary>
''' The licence of this computer: Sys_Security names the computer, Get_Security turns that name
''' into the licence text, and the accepted licence is kept in SecurityFile.
''' </summary>
Public Module Securitymod
    Public ReadOnly SecurityFile As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Pelmerel", "Licence.ags")

    Public Function Sys_Security() As String
        Return Environment.MachineName & "-" & Environment.ProcessorCount & "-" & Environment.OSVersion.Platform.ToString
    End Function

    ''' <summary>A one-way digest (SHA-256, in hex) of Value.</summary>
    Public Function Get_Security(ByVal Value As String) As String
        Using Sha As New Security.Cryptography.SHA256Managed
            Return BitConverter.ToString(Sha.ComputeHash(Text.Encoding.UTF8.GetBytes(Value))).Replace("-", "")
        End Using
    End Function

    Public Sub WriteSecurity(ByVal Value As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(SecurityFile))
        IO.File.WriteAllText(SecurityFile, Value)
    End Sub

    ''' <summary>The stored licence, "" where none is stored.</summary>
    Public Function ReadSecurity() As String
        If Not IO.File.Exists(SecurityFile) Then Return ""
        Return IO.File.ReadAllText(SecurityFile)
    End Function
End Module
