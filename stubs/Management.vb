' Stand-in for WMI's System.Management (Mono's throws NotImplementedException): the board serial and
' the processor id are read from what Linux exposes, empty where unreadable.
Imports System.IO

Namespace System.Management

    Public Class PropertyData
        Public Value As Object
    End Class

    Public Class ManagementObject
        Private m_Values As New Hashtable(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal name As String, ByVal value As String)
            m_Values(name) = value
        End Sub

        ''' <summary>
        ''' A name that was never stored gives Nothing here, from the Hashtable. WMI instead throws
        ''' a ManagementException for an unknown property name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return m_Values(name)
            End Get
        End Property

        Public ReadOnly Property Properties(ByVal name As String) As PropertyData
            Get
                Dim data As New PropertyData
                data.Value = m_Values(name)
                Return data
            End Get
        End Property
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementClass
        Private m_Path As String

        Public Sub New(ByVal path As String)
            m_Path = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            Select Case m_Path.ToUpperInvariant()
                Case "WIN32_BASEBOARD"
                    result.Add(New ManagementObject("SerialNumber", ReadText("/sys/class/dmi/id/board_serial")))
                Case "WIN32_PROCESSOR"
                    result.Add(New ManagementObject("ProcessorId", ProcessorId()))
            End Select
            Return result
        End Function

        Private Shared Function ReadText(ByVal path As String) As String
            Try
                Return File.ReadAllText(path).Trim()
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ' The family, model and stepping of the first processor in /proc/cpuinfo, in hexadecimal.
        Private Shared Function ProcessorId() As String
            Dim id As String = ""
            For Each line As String In ReadText("/proc/cpuinfo").Split(ControlChars.Lf)
                Dim parts() As String = line.Split(":"c)
                If parts.Length < 2 Then Exit For
                Select Case parts(0).Trim()
                    Case "cpu family", "model", "stepping"
                        id &= CInt(Val(parts(1))).ToString("X2")
                End Select
            Next
            Return id
        End Function
    End Class

End Namespace
