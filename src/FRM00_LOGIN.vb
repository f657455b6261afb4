Imports System.Data.OleDb

Public Class FRM00_LOGIN

    Private Sub cmdGIRIS_Click(sender As Object, e As EventArgs) Handles cmdGIRIS.Click
        If txtKULLANICI.Text = "" Then
            MsgBox("Kullanıcı adı boş olamaz!", vbExclamation, "Giriş yapılamaz!")
            txtKULLANICI.Select()
            Exit Sub
        End If

        ' Only the exact name Demo with an empty password skips the database check. It sets demomu
        ' and falls through to open the main form without a tbl99YETKI lookup.
        If txtKULLANICI.Text = "Demo" And txtSIFRE.Text = "" Then
            demomu = "Evet"
        Else
            VeritabaninaBaglan()
            ' OleDb binds each ? by position, so the user name parameter must be added before the
            ' password parameter.
            Dim cmdGIRIS As New OleDbCommand("SELECT KULLANICI FROM tbl99YETKI WHERE KULLANICI=? AND SIFRE=?", con)
            cmdGIRIS.Parameters.AddWithValue("@KULLANICI", txtKULLANICI.Text)
            cmdGIRIS.Parameters.AddWithValue("@SIFRE", txtSIFRE.Text)
            Dim ds As New DataSet
            ' Fill returns the number of rows it added. Zero means no row matched both the name
            ' and the password.
            Dim bulunan As Integer = New OleDbDataAdapter(cmdGIRIS).Fill(ds, "tbl99YETKI")
            con.Close()
            If bulunan = 0 Then
                MsgBox("Kullanıcı adı veya şifre hatalı!", vbExclamation, "Giriş yapılamaz!")
                txtSIFRE.Select()
                Exit Sub
            End If
        End If

        ' StatusUSER holds the login name, and other forms compare it with "Demo" to limit
        ' features. kullanici2 is written to the change log as the operator.
        FRM00.StatusUSER.Text = txtKULLANICI.Text
        kullanici2 = txtKULLANICI.Text
        FRM00.Show()
    End Sub

End Class
