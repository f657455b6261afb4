Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' The one UI thread the tests run the program's forms on, and the user who answers the
''' program's MsgBox and InputBox windows (modal forms that a Timer sees inside their loop),
''' recording the text each one showed.
''' </summary>
Public Module Ekran
    Private ReadOnly hazir As New ManualResetEvent(False)
    Private tasiyici As Control
    Private ReadOnly cevaplar As New Queue(Of Object)
    Public ReadOnly Mesajlar As New List(Of String)
    Private ReadOnly acilis As New Dictionary(Of Form, Date)

    Private Sub Baslat()
        If tasiyici IsNot Nothing Then Return
        Dim esik As New Thread(Sub()
                                   tasiyici = New Control()
                                   tasiyici.CreateControl()
                                   Dim zamanlayici As New Windows.Forms.Timer With {.Interval = 50}
                                   AddHandler zamanlayici.Tick, AddressOf Yanitla
                                   zamanlayici.Start()
                                   hazir.Set()
                                   Application.Run()
                               End Sub)
        esik.SetApartmentState(ApartmentState.STA)
        esik.IsBackground = True
        esik.Start()
        hazir.WaitOne()
    End Sub

    ''' <summary>Runs the step on the UI thread; its error is the test's error.</summary>
    Public Sub Calistir(adim As Action)
        Baslat()
        Dim hata As Exception = Nothing
        tasiyici.Invoke(Sub()
                            Try
                                adim()
                            Catch ex As Exception
                                hata = ex
                            End Try
                        End Sub)
        If hata IsNot Nothing Then ExceptionDispatchInfo.Capture(hata).Throw()
    End Sub

    Public Function Al(Of T)(okuma As Func(Of T)) As T
        Dim sonuc As T
        Calistir(Sub() sonuc = okuma())
        Return sonuc
    End Function

    ''' <summary>The answers for the next windows, in order: a DialogResult for a MsgBox, text
    ''' for an InputBox. A window with no answer waiting gets OK (an InputBox, Cancel).</summary>
    Public Sub Cevapla(ParamArray yanitlar() As Object)
        For Each yanit As Object In yanitlar
            cevaplar.Enqueue(yanit)
        Next
    End Sub

    ''' <summary>A fresh database from the program's schema, and a clean record of messages.</summary>
    Public Sub YeniVeritabani()
        ' The program's folders (C:\IXRIZA\...) are file names in the working directory here.
        Dim klasor As String = IO.Path.Combine(IO.Path.GetTempPath(), "ixriza-test")
        IO.Directory.CreateDirectory(klasor)
        IO.Directory.SetCurrentDirectory(klasor)
        Dim dosya As String = IO.Path.Combine(klasor, "IXRIZA.accdb")
        IO.File.Delete(dosya)
        modBAGLAN.Baglanti = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dosya
        Mesajlar.Clear()
        cevaplar.Clear()
    End Sub

    ''' <summary>The session the login leaves: the user on the main window and its permissions.</summary>
    Public Sub Oturum(kullanici As String)
        Calistir(Sub()
                     IXRIZA.My.MyProject.Forms.FRM00.StatusUSER.Text = kullanici
                     modBAGLAN.kullanici2 = kullanici
                     If kullanici = "Demo" Then modBAGLAN.demomu = "Evet" Else IXRIZA.My.MyProject.Forms.FRM00.YetkiBak()
                 End Sub)
    End Sub

    ''' <summary>Closes every window the test left open.</summary>
    Public Sub Kapat()
        Calistir(Sub()
                     For Each pencere As Form In Application.OpenForms.Cast(Of Form).ToList()
                         pencere.Dispose()
                     Next
                 End Sub)
    End Sub

    Public Sub Sorgu(sql As String, ParamArray degerler() As Object)
        Using con As Mono.Data.Sqlite.SqliteConnection = AccessVeritabani.Ac(modBAGLAN.Baglanti)
            Using cmd = AccessVeritabani.SqlKomutu(sql, con, degerler)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Deger(sql As String, ParamArray degerler() As Object) As Object
        Using con As Mono.Data.Sqlite.SqliteConnection = AccessVeritabani.Ac(modBAGLAN.Baglanti)
            Using cmd = AccessVeritabani.SqlKomutu(sql, con, degerler)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Calls a form's own handler, as the event would.</summary>
    Public Sub Olay(form As Object, ad As String, Optional e As EventArgs = Nothing)
        form.GetType().GetMethod(ad, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(form, {form, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Clicks a button as a user does: its tab page brought to the front first.</summary>
    Public Sub Tikla(dugme As Button)
        Dim ust As Control = dugme.Parent
        While ust IsNot Nothing
            If TypeOf ust Is TabPage Then CType(ust.Parent, TabControl).SelectedTab = CType(ust, TabPage)
            ust = ust.Parent
        End While
        dugme.PerformClick()
    End Sub

    Private Sub Yanitla(sender As Object, e As EventArgs)
        For Each pencere As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not pencere.Modal Then Continue For
            Dim metin As FieldInfo = pencere.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If metin IsNot Nothing Then
                Mesajlar.Add(CStr(metin.GetValue(pencere)))
                pencere.DialogResult = If(cevaplar.Count > 0 AndAlso TypeOf cevaplar.Peek() Is DialogResult, CType(cevaplar.Dequeue(), DialogResult), DialogResult.OK)
            ElseIf pencere.Controls.OfType(Of TextBox)().Any() Then
                Mesajlar.Add(pencere.Controls.OfType(Of Label)().First().Text)
                If cevaplar.Count > 0 AndAlso TypeOf cevaplar.Peek() Is String Then
                    pencere.Controls.OfType(Of TextBox)().First().Text = CStr(cevaplar.Dequeue())
                    pencere.DialogResult = DialogResult.OK
                Else
                    pencere.DialogResult = DialogResult.Cancel
                End If
            ElseIf pencere.AcceptButton IsNot Nothing Then
                ' A file dialog: the file name typed into its name box, then Open.
                ' Mono's file view makes its thumbnails first; an answer before that deadlocks it.
                If Not acilis.ContainsKey(pencere) Then acilis(pencere) = Now
                If Now < acilis(pencere).AddSeconds(2) Then Continue For
                Dim ad As ComboBox = pencere.Controls.OfType(Of ComboBox)().Last(Function(k) k.GetType() Is GetType(ComboBox))
                If cevaplar.Count > 0 AndAlso TypeOf cevaplar.Peek() Is String Then
                    ad.Text = CStr(cevaplar.Dequeue())
                    ' Clicked after this tick, so that a window it opens is answered too.
                    pencere.BeginInvoke(New Action(AddressOf pencere.AcceptButton.PerformClick))
                Else
                    pencere.DialogResult = DialogResult.Cancel
                End If
            End If
        Next
    End Sub
End Module
