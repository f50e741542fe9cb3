' Lets the user edit shared settings: refresh interval, opacity, alert style, a two-part key and a
' set of columns. On Load, init copies the shared values into the controls. The handlers then keep
' dependent controls in step while the user edits. OK writes the control values back to the shared
' variables and passes them, with settings this form does not edit, to SetOptionXML. Cancel closes
' without writing anything.
Option Strict Off
Option Explicit On 
Partial Public Class frmOption

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub init()
        ' strFresh is in milliseconds and is shown as whole seconds, so 3000 shows as "3秒".
        lblFresh.Text = (strFresh / 1000).ToString("0") & "秒"
        tbFresh.Value = strFresh


        ' An opacity of "100" means the custom-opacity option is off, so the trackbar is locked.
        If strOpacity.Equals("100") Then
            cbOpacity.Checked = False
            tbOpacity.Value = strOpacity
            tbOpacity.Enabled = False
        Else
            cbOpacity.Checked = True
            tbOpacity.Value = strOpacity
            tbOpacity.Enabled = True
        End If
        lblOpacity.Text = strOpacity

        If strAlert.Equals("0") Then
            chkAlert.Checked = False
            cmbAlertStyle.Enabled = False
        Else
            chkAlert.Checked = True
            cmbAlertStyle.Enabled = True
            ' strAlert is 1-based and "0" means off, so "2" selects index 1.
            cmbAlertStyle.SelectedIndex = strAlert - 1
        End If

        ' strBK is stored as "key1-key2" and must contain a hyphen, or tmp_keys(1) is out of
        ' range.
        Dim tmp_keys() As String = strBK.Split("-")
        cmbKey1.Text = tmp_keys(0)
        txtKey2.Text = tmp_keys(1)
    
        Dim i As Integer
        ' Each control in groupColumn is cast to CheckBox, so the group should hold only check
        ' boxes. The match is a substring test against the comma list in strColumn.
        For i = 0 To groupColumn.Controls.Count - 1
            If strColumn.IndexOf(groupColumn.Controls(i).Tag) > -1 Then CType(groupColumn.Controls(i), CheckBox).Checked = True
        Next

    End Sub


    Private Sub frmOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init()
    End Sub

    Private Sub cbOpacity_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbOpacity.CheckedChanged
        If cbOpacity.Checked = True Then
            tbOpacity.Enabled = True
        Else
            tbOpacity.Enabled = False
            ' Unchecking resets opacity to fully opaque, so OK saves 100.
            tbOpacity.Value = 100
            lblOpacity.Text = "100"
        End If
    End Sub


    Private Sub tbFresh_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFresh.Scroll
        lblFresh.Text = (tbFresh.Value / 1000).ToString("0") & "秒"
    End Sub

    Private Sub tbOpacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbOpacity.Scroll
        lblOpacity.Text = CStr(tbOpacity.Value)
    End Sub

    Private Sub chkAlert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlert.CheckedChanged
        If chkAlert.Checked Then
            cmbAlertStyle.Enabled = True
            cmbAlertStyle.SelectedIndex = 0
        Else
            cmbAlertStyle.Enabled = False
            ' Index -1 becomes strAlert 0 (off) in btnOK_Click.
            cmbAlertStyle.SelectedIndex = -1
        End If
    End Sub

    Private Sub btnAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlert.Click
        Dim frmNew As New frmAlert

        frmNew.ShowDialog()
    End Sub

    Private Sub txtKey2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKey2.TextChanged
        txtKey2.Text = UCase(txtKey2.Text)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        strFresh = tbFresh.Value

        strOpacity = tbOpacity.Value

        strAlert = cmbAlertStyle.SelectedIndex + 1
     
        strBK = cmbKey1.Text & "-" & txtKey2.Text
        ' The list is rebuilt from the checked boxes, each tag followed by a comma, e.g. "A,B,".
        strColumn = ""

        Dim i As Integer
        For i = 0 To groupColumn.Controls.Count - 1
            If CType(groupColumn.Controls(i), CheckBox).Checked Then strColumn += groupColumn.Controls(i).Tag + ","
        Next


        ' strScroll, strScrollType, strShow, strStyle and strSZS are passed through unchanged.
        SetOptionXML(strScroll, strFresh, strScrollType, strShow, strOpacity, strStyle, strAlert, strBK, strSZS, strColumn)

        Me.Close()
    End Sub

End Class
