''' <summary>
''' A form that asks a remote PHP endpoint to delete ASP data for one RALBETO_ID, optionally
''' narrowed to a table and key. The caller sets SetWebKbn, and may set SetUserID, before showing
''' it, because Load builds the Cls_WebData from that kind value. The delete button runs the guards,
''' asks the user to confirm, picks the endpoint by AspKbn and shows the server's reply text.
''' Closing disposes the Cls_WebData and saves the window position.
''' </summary>
Public Class frmWebDataDel
    Inherits System.Windows.Forms.Form

    '===============================================================================
    '   定数
    '===============================================================================
    Private Const DATADEL_MSG_TITLE As String = "ＡＳＰデータ削除"

    '===============================================================================
    '   変数定義
    '===============================================================================
    Private m_iWeb As Integer = 0
    ''' <summary>
    ''' Created in Load and disposed in FormClosed, so the click handler relies on the form having
    ''' loaded.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing

    '■ＡＳＰ区分設定(プロパティ)
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal Value As Integer)
            ' Read only once, in Load, so a value set after the form is shown has no effect.
            m_iWeb = Value
        End Set

    End Property
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Stored in application settings, not in this form.
            My.Settings.UserID = Value
        End Set
    End Property


    Private Sub frmUseDataDel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        m_cWeb.Dispose()
        Dim cFormPos As New CFormPosEx
        cFormPos.Save(Me)
        MyBase.Dispose()
    End Sub

    Private Sub frmUseDataDel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_cWeb = New Cls_WebData(m_iWeb)

        Me.Text &= CWebUtl.SystemTitle(m_cWeb.AspKbn)

        Dim cFormPos As New CFormPosEx
        ' Centres the window when no saved position could be restored.
        If cFormPos.Move(Me) = False Then
            cFormPos.CenterWindow(Me, Nothing, 0, 0)
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' Zero means SetWebKbn was never set, and the button silently does nothing.
        If m_iWeb = 0 Then Exit Sub

        If m_cWeb.Maintenance() = False Then Exit Sub

        ' A non-numeric ID, such as a blank one, would mean deleting every record, which is
        ' refused for kind 1.
        If IsNumeric(mskId.Text) = False And m_cWeb.AspKbn = 1 Then
            MessageBox.Show("ＡＳＰデータ全件削除はできません。", DATADEL_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'RALBETO_IDチェック
        If m_cWeb.RalbetoIDCheck(True, "") = False Then
            MessageBox.Show(CWebUtl.SystemKbn(m_cWeb.AspKbn) & "では削除できません。", DATADEL_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim Url As String = ""
        Dim Param As String = ""
        Dim sRes As String = ""
        Dim sMessage As String = ""
        Dim ItbNm As String = ""
        Dim iTbl As Integer = 0

        Dim cbi As GrapeCity.Win.Input.ComboItem = Nothing
        cbi = cmbTable.SelectedItem
        ' Index 0 counts as no table, so iTbl stays 0 and table=0 is sent. The same happens if the
        ' item value is not an integer.
        If cmbTable.SelectedIndex > 0 Then
            Integer.TryParse(cbi.Value.ToString, iTbl)
            ItbNm = cbi.Description.ToString
        End If

        sMessage = "RALBETO_ID ＝ " & mskId.Text & " " & CWebUtl.SystemKbn(m_cWeb.AspKbn) & vbCrLf
        If iTbl > 0 Then
            sMessage &= "TABLE ＝ " & ItbNm & " " & vbCrLf
            sMessage &= "KEY ＝ " & numKey.Text & " " & vbCrLf
        End If

        sMessage &= vbCrLf
        sMessage &= "ＡＳＰデータを削除します。" & vbCrLf
        sMessage &= "よろしいですか？"

        ' No is the default button, so pressing Enter cancels.
        If MessageBox.Show(sMessage, DATADEL_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' Kinds 9 and 8 share one endpoint, and any other kind exits quietly after the user has
        ' confirmed.
        Select Case m_cWeb.AspKbn
            Case 1
                Url = "https://www3.datahost.example/UseDataDel.php"
            Case 9
                Url = "https://www4.datahost.example/UseDataDel.php"
            Case 8
                Url = "https://www4.datahost.example/UseDataDel.php"
            Case Else
                Exit Sub
        End Select
        Param = "ralbeto_id=" & mskId.Text & "&pass=" & edtPass.Text & "&table=" & iTbl.ToString & "&key=" & numKey.Text
        ' sRes receives the server's response, which is shown to the user unchanged.
        m_cWeb.DirectPhpOpen(Url, Param, sRes)

        MessageBox.Show(sRes, DATADEL_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
