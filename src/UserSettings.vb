Imports System.Data.OleDb
''' <summary>
''' Lets the account named on CalteLor change its password after it proves the current one.
''' ApplyBtn_Click looks up the TBLLOGIN row by user name and the MD5Hasher hash of the current
''' password. CalteLor's case-sensitivity checkbox decides which password column is used and whether
''' the text is lowercased. On a match it calls CHANGEPASS, which writes new hashes to both password
''' columns and updates CalteLor.SecretPassLbl. ShowPassChk decides whether the retype box is shown
''' and whether CHANGEPASS compares against it.
''' </summary>
Public Class UserSettings

    Private Sub UserSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccNameLbl.Text = "Change Password:"

    End Sub

    Private Sub ShowPassChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowPassChk.CheckedChanged
        If ShowPassChk.Checked = True Then
            ' Showing the password in clear hides the retype box, and CHANGEPASS then skips the
            ' retype comparison.
            PASS_WORDBX.PasswordChar = Nothing
            RetypePassBx.Visible = False
            Label3.Visible = False
        ElseIf ShowPassChk.Checked = False Then
            PASS_WORDBX.PasswordChar = "●"c
            RetypePassBx.Visible = True
            Label3.Visible = True
        End If
    End Sub

    Private Sub ApplyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyBtn.Click
        Dim name As String = CalteLor.nameLbl.Text
        Dim passwrd As String = CurrentPassTx.Text
        Dim PASS_WORD As String = "PASS_WORD"
        ' With case sensitivity off, the name and password are lowercased before hashing to match
        ' PASS_WORD, which holds the hash of the lowercased text; for example, "Secret" is hashed
        ' as "secret". CasePassWord holds the hash of the text as typed.
        If CalteLor.CaseSensitiveChk.Checked = False Then
            PASS_WORD = "PASS_WORD"
            name = name.ToLower
            passwrd = passwrd.ToLower
        Else
            PASS_WORD = "CasePassWord"
        End If
        Dim EncpassWd As String = MD5Hasher(passwrd)

        Connectdbase()
        ' Only the column name, which is always one of the two fixed strings above, is
        ' concatenated; the values go through positional ? parameters in the order they are added.
        CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE " & _
                                "USER_NAME=? AND " _
                                & PASS_WORD & "=?", STRCON)
        CMD.Parameters.AddWithValue("@USER_NAME", name)
        CMD.Parameters.AddWithValue("@PASS", EncpassWd)

        DR = CMD.ExecuteReader()
        Try
            If DR.Read Then
                Dim pass As String = Nothing
                Dim depo As String = Nothing
                Dim userstat As Boolean = DR.Item("UserLogin")
                If CalteLor.CaseSensitiveChk.Checked = False Then
                    pass = DR.Item("PASS_WORD")
                    depo = DR.Item("USER_NAME")
                    depo = depo.ToLower
                Else
                    pass = DR.Item("CasePassWord")
                    depo = DR.Item("USER_NAME")
                End If
                ' Checks the fetched name and hash against the values sent, lowercasing the stored
                ' name when case sensitivity is off.
                If depo = name And pass = EncpassWd Then
                    CHANGEPASS()
                Else
                    ConnectionClose()
                    MSGBoxError("Current Password Mismatch!...", "Account Settings")
                End If
            Else
                ConnectionClose()
                MSGBoxError("Current Password Mismatch!...", "Account Settings")
            End If
            ConnectionClose()
        Catch ex As Exception
            ConnectionClose()
            MsgBox("case 12c: " & ex.Message)
        End Try
        ConnectionClose()
    End Sub
    Sub CHANGEPASS()
        ' In VB, comparing a String to Nothing with = also matches an empty string, so blank boxes
        ' are rejected.
        If CurrentPassTx.Text = Nothing Or PASS_WORDBX.Text = Nothing Then
            errorsound()
            MsgBox("Pls. complete all required fields!")
        ElseIf ShowPassChk.Checked = False AndAlso PASS_WORDBX.Text <> RetypePassBx.Text Then
            errorsound()
            MsgBox("Password retype mismatch!...")
        Else
            Try
                Dim passwd As String
                passwd = PASS_WORDBX.Text
                Dim encPasswd As String = MD5Hasher(passwd)
                ' Both hashes are stored so the new password verifies under either case setting:
                ' the lowercased hash goes to PASS_WORD and the as-typed hash to CasePassWord.
                Dim encPasswd2 As String = MD5Hasher(passwd.ToLower)
                Connectdbase()
                CMD = New OleDbCommand("UPDATE TBLLOGIN SET PASS_WORD=?, CasePassWord=? WHERE USER_NAME=?", STRCON)
                CMD.Parameters.AddWithValue("@PASS_WORD", encPasswd2)
                CMD.Parameters.AddWithValue("@CasePassWord", encPasswd)
                CMD.Parameters.AddWithValue("@USER_NAME", CalteLor.nameLbl.Text)
                CMD.ExecuteReader()
                ConnectionClose()
                ' Keeps CalteLor's label matched to the hash for its current case setting.
                CalteLor.SecretPassLbl.Text = If(CalteLor.CaseSensitiveChk.Checked, encPasswd, encPasswd2)
                MSGBoxNotif("Password Successfully Changed!", "Account Settings")
                Me.Close()
            Catch ex As Exception
                ConnectionClose()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
