Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Checks the activation key against the serial (id) and the email that it was issued for.
''' </summary>
Public Class SecurityClass
    Private ReadOnly id As String
    Private ReadOnly email As String
    Private ReadOnly key As String

    Public Sub New(ByVal id As String, ByVal email As String, ByVal key As String)
        Me.id = id
        Me.email = email
        Me.key = key
    End Sub

    ' True only for the key that belongs to this id and this email.
    Public ReadOnly Property CompareKeys() As Boolean
        Get
            Return key = ChiaveAttesa()
        End Get
    End Property

    Private Function ChiaveAttesa() As String
        Using sha As SHA256 = SHA256.Create()
            Return BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(id & ";" & email))).Replace("-", "")
        End Using
    End Function
End Class
