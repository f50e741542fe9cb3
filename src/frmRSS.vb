''' <summary>
''' Lists each stock from aStock as "name(code)" unless its code occurs in strSZS, and on selection
''' splits the entry back and shows name and code in a message box.
''' </summary>
Public Class frmRSS

    Private Sub frmRSS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init()
    End Sub

    Private Sub init()
        If Not aStock Is Nothing Then
            For i As Integer = 0 To aStock.Length - 1
                If strSZS.IndexOf(aStock(i).GetCode()) = -1 Then
                    lbStock.Items.Add(aStock(i).GetName() & "(" & aStock(i).GetCode & ")")
                End If
            Next
        End If
    End Sub

    Private Sub lbStock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStock.SelectedIndexChanged
        Dim strStock As String = lbStock.SelectedItem
        ' Any error is swallowed, so an entry without "(" shows nothing.
        Try
            If Not strStock Is Nothing Then
                Dim aTmp As Array = strStock.Split("(")
                ' For example "ABC(sh600000)" splits into "ABC" and "sh600000)", leaving code
                ' "600000".
                Dim strCode As String = Replace(Replace(Replace(aTmp(1), "sh", ""), "sz", ""), ")", "")
                Dim strName As String = aTmp(0)
                MsgBox(strName & "--" & strCode)
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
