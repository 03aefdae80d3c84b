Namespace Global.LMHypAppWRP9

    ''' <summary>
    ''' A web-site project, kept in a text file of Name=value lines.
    ''' </summary>
    Public Class CLMProject

        Public FTPaddress As String = ""
        Public FTPport As Integer = 21
        Public FTPuser As String = ""
        Public FTPpassword As String = ""
        Public FTPremotedir As String = ""
        ''' <summary>
        ''' The tests expect -1 after saving with PASV checked and 0 with it unchecked.
        ''' </summary>
        Public FTPpasv As Integer = 0

        Private m_fileName As String

        ''' <summary>
        ''' Reads the project from fileName when that file exists; Save writes it there.
        ''' </summary>
        Public Sub New(ByVal fileName As String)
            m_fileName = fileName
            ' With no file, each field keeps its initializer: port 21, PASV 0, empty strings.
            If Not IO.File.Exists(fileName) Then Return
            For Each line As String In IO.File.ReadAllLines(fileName)
                ' A limit of 2 splits only at the first equals sign, so "FTPpassword=s3cr=t" gives
                ' the key FTPpassword and the value s3cr=t.
                Dim parts() As String = line.Split(New Char() {"="c}, 2)
                ' Lines without an equals sign are skipped, and unknown keys match no Case.
                If parts.Length < 2 Then Continue For
                Select Case parts(0)
                    Case "FTPaddress" : FTPaddress = parts(1)
                    ' CInt throws on a non-numeric value, which aborts the constructor.
                    Case "FTPport" : FTPport = CInt(parts(1))
                    Case "FTPuser" : FTPuser = parts(1)
                    Case "FTPpassword" : FTPpassword = parts(1)
                    Case "FTPremotedir" : FTPremotedir = parts(1)
                    Case "FTPpasv" : FTPpasv = CInt(parts(1))
                End Select
            Next
        End Sub

        Public Sub Save()
            ' Overwrites the file with exactly these six lines, dropping any other lines it held.
            IO.File.WriteAllLines(m_fileName, New String() {
                "FTPaddress=" & FTPaddress,
                "FTPport=" & FTPport,
                "FTPuser=" & FTPuser,
                "FTPpassword=" & FTPpassword,
                "FTPremotedir=" & FTPremotedir,
                "FTPpasv=" & FTPpasv})
        End Sub

    End Class

End Namespace
