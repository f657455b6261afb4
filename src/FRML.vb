''' <summary>
''' Shows a license request form. On load it reads the BIOS and physical disk serial numbers through
''' WMI and joins them with the current time into a request code in TextBox1. The link opens a mail
''' draft to support that carries this code, and the license button saves the typed code in the
''' current user's registry and then closes the form.
''' </summary>
Public Class FRML

    Dim program As Object
    Private Sub FRML_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim sUsbSerial, sMedyaSerial, strComputer, oObjs

        sUsbSerial = ""
        sMedyaSerial = ""
        strComputer = "."

        Dim objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!//" & strComputer & "")

        oObjs = objWMIService.InstancesOf("Win32_BIOS")

        ' Only the last instance's serial is kept, and the value stays empty if WMI returns no
        ' instances.
        For Each oBIOSSerialNumber In oObjs
            sUsbSerial = oBIOSSerialNumber.SerialNumber
        Next

        Dim query As New Management.ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")

        For Each mo As Management.ManagementObject In query.Get()
            sMedyaSerial = mo("SerialNumber")
        Next

        ' The code reads as media-bios@time, where ToOADate is a day count with a time fraction,
        ' so each load gives a different code.
        TextBox1.Text = sMedyaSerial & "-" & sUsbSerial & "@" & Now.ToOADate

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim XX As String = "mailto:" & "destek@mail.example" & "?" & _
                            "subject=" & "IXRIZA Program Lisansı Hakkında" & "&" & _
                            "body=" & "Talep numarası:" & TextBox1.Text

        ' Where no mail handler can open the mailto link, the support address is shown in a
        ' message instead.
        On Error GoTo x1

        Process.Start(XX)

Exit Sub
x1:
        MsgBox("Detaylı bilgi için iletişime geçebilirsiniz: " & Chr(13) & Chr(10) & "destek@mail.example", MsgBoxStyle.Question, "Yardım")

    End Sub

    Private Sub cmdLISANS_Click(sender As Object, e As EventArgs) Handles cmdLISANS.Click

        On Error GoTo x1

        ' Only empty input is rejected here, and the code's content is not checked.
        If TextBox2.Text = "" Then
            MsgBox("Lütfen geçerli bir lisans kodu girin!", MsgBoxStyle.Information, "Hatalı işlem!")
            Exit Sub
        End If

        My.Computer.Registry.CurrentUser.CreateSubKey("KisiZimmetTakip")
        ' The value, named like the key, goes under Software, and the program must be restarted
        ' before the code is read.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\KisiZimmetTakip", "KisiZimmetTakip", TextBox2.Text)

        MsgBox("Lisans kodu girildi, programı kapatıp tekrar açın.", MsgBoxStyle.Information, "Teşekkürler.")
        Me.Dispose()
Exit Sub
x1:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Lisans kodu kaydetme hatası!")
    End Sub
End Class
