''' <summary>
''' Shared by the forms: the connection to the kiosk's Access database, kept in C:\Cipa\ beside the
''' sounds, and the key filter of TextBox1.
''' </summary>
Module Funcoes

    Public Function getConectado() As OleDb.OleDbConnection
        Return New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\Cipa\Cipa2021.accdb")
    End Function

    ''' <summary>
    ''' Returns the key code for the digits 0 to 9 and for Backspace (8), and 0 for any other key.
    ''' </summary>
    Public Function SoNumeros(ByVal keyAscII As Short) As Short
        If (keyAscII >= Asc("0") And keyAscII <= Asc("9")) Or keyAscII = 8 Then
            Return keyAscII
        End If
        Return 0
    End Function

End Module
