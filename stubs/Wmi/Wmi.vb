' Stand-in for Windows' WMI (System.Management and GetObject("WinMgmts:")), which these machines
' don't have. It answers the two classes that the program asks for from the machine's DMI data:
' Win32_BIOS SerialNumber from product_serial, Win32_BaseBoard SerialNumber from board_serial, read
' in /sys/class/dmi/id or in the folder that DMI_ID_DIR names. No file: no instance.
Imports System.Collections.Generic
Imports System.IO

Namespace System.Management

    Public Class SelectQuery
        Friend ReadOnly ClassName As String

        Public Sub New(ByVal className As String)
            Me.ClassName = className
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As SelectQuery

        Public Sub New(ByVal query As SelectQuery)
            Me.query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim instances As New ManagementObjectCollection
            Dim dmiFile As String = Nothing
            Select Case query.ClassName.ToLowerInvariant()
                Case "win32_bios" : dmiFile = "product_serial"
                Case "win32_baseboard" : dmiFile = "board_serial"
            End Select
            Dim folder As String = Environment.GetEnvironmentVariable("DMI_ID_DIR")
            If String.IsNullOrEmpty(folder) Then folder = "/sys/class/dmi/id"
            If dmiFile IsNot Nothing AndAlso File.Exists(Path.Combine(folder, dmiFile)) Then
                Dim instance As New ManagementObject
                Try
                    instance.properties("SerialNumber") = File.ReadAllText(Path.Combine(folder, dmiFile)).Trim()
                    instances.Add(instance)
                Catch ex As UnauthorizedAccessException
                    ' /sys/class/dmi/id lets root alone read the serials: no instance, as with no file.
                End Try
            End If
            Return instances
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Friend ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property

        ' What late binding on a COM WMI object (baseBoard.SerialNumber) reads.
        Public ReadOnly Property SerialNumber As Object
            Get
                Return Me("SerialNumber")
            End Get
        End Property
    End Class

End Namespace

Namespace ScalettaDalbeZa

    ' Takes the place of Microsoft.VisualBasic's GetObject, which needs COM, for GetObject("WinMgmts:").
    Public Module WmiMoniker
        Public Function GetObject(ByVal pathName As String) As Object
            Return New WmiServices
        End Function
    End Module

    Public Class WmiServices
        Public Function InstancesOf(ByVal className As String) As Global.System.Management.ManagementObjectCollection
            Return New Global.System.Management.ManagementObjectSearcher(New Global.System.Management.SelectQuery(className)).Get()
        End Function
    End Class

End Namespace
