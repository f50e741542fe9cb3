' Stand-in for the AutoUpdate library (outside code that can't be had here): reads update lists and
' compares the server's list with the local one.
Imports System.IO
Imports System.Net
Imports System.Xml

Namespace AutoUpdate

    Public Class XmlFiles
        Inherits XmlDocument

        Public Sub New(ByVal path As String)
            Load(path)
        End Sub

        Public Function FindNode(ByVal xpath As String) As XmlNode
            Return SelectSingleNode(xpath)
        End Function

        Public Function GetNodeValue(ByVal xpath As String) As String
            Return FindNode(xpath).InnerText
        End Function
    End Class

    Public Class AppUpdater
        Public UpdaterUrl As String

        ''' <summary>Downloads the server's update list into the folder as UpdateList.xml.</summary>
        Public Sub DownAutoUpdateFile(ByVal folder As String)
            Directory.CreateDirectory(folder)
            Using client As New WebClient
                client.DownloadFile(UpdaterUrl, Path.Combine(folder, "UpdateList.xml"))
            End Using
        End Sub

        ''' <summary>
        ''' Puts each file that the server lists at a newer version than the local list, or that the
        ''' local list lacks, into files (name to version) and returns how many there are.
        ''' </summary>
        Public Function CheckForUpdate(ByVal serverXmlFile As String, ByVal localXmlFile As String, ByRef files As Hashtable) As Integer
            Dim local As New XmlFiles(localXmlFile)
            For Each node As XmlNode In New XmlFiles(serverXmlFile).SelectNodes("//Files/File")
                Dim name As String = node.Attributes("Name").Value
                Dim ver As New Version(node.Attributes("Ver").Value)
                Dim localNode As XmlNode = local.SelectSingleNode("//Files/File[@Name='" & name & "']")
                If localNode Is Nothing OrElse ver > New Version(localNode.Attributes("Ver").Value) Then
                    files(name) = ver.ToString()
                End If
            Next
            Return files.Count
        End Function
    End Class

End Namespace
