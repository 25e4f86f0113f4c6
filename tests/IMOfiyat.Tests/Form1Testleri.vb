Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Testleri
    ''' <summary>
    ''' Walks five directories up from the test output folder to reach src/IMOFIYAT; the info-button
    ''' test expects this same absolute path back as the install location.
    ''' </summary>
    Private Shared ReadOnly Klasor As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "IMOFIYAT"))

    ' Opens Form1 on the shipped folder as the installer leaves it. From 17:00 Form1_Load ends the
    ' program, so from 16:55 the test is skipped.
    Private Shared Function Ac() As Form1
        Skip.If(Now.TimeOfDay >= New TimeSpan(16, 55, 0), "Form1 çalışma saatleri dışında açılmaz.")
        ' Writes the data folder to the current user's registry before the form is constructed, so
        ' every test opens the form on that folder.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\ZalvoVia\IMOfiyat", "Klasor", Klasor)
        Dim f As New Form1()
        ' Show is called so that load-time work runs before any assertion reads the controls.
        f.Show()
        Return f
    End Function

    Private Shared Function Tl(tutar As Decimal) As String
        ' Formats with two decimals in the thread's current culture, so the expected text follows
        ' whatever decimal mark the run uses.
        Return String.Format("{0:f2}", tutar) & " TL"
    End Function

    ' Reads one coefficient, such as PÜO, from the line at the bottom of the form.
    Private Shared Function Katsayi(f As Form1, ad As String) As Decimal
        ' Splits the status line on ", " and takes the piece that begins with the name plus "=".
        ' The "=" keeps one name from matching a longer name that starts the same way. First
        ' throws when the name is absent, which fails the test.
        Dim parca As String = f.bilgi.Text.Split({", "}, StringSplitOptions.None).Select(Function(p) p.Trim()).First(Function(p) p.StartsWith(ad & "="))
        ' The parse also uses the current culture, so it reads the form's text the same way Tl
        ' writes it.
        Return Decimal.Parse(parca.Substring(ad.Length + 1))
    End Function

    Private Shared Sub Bekle(saniye As Double)
        Dim bitis As Date = Now.AddSeconds(saniye)
        ' Pumps the message loop instead of sleeping outright, so form timers keep firing while
        ' the test waits; the 20 ms sleep keeps the loop from spinning.
        Do While Now < bitis
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <SkippableFact>
    Public Sub Acilista_en_yeni_yil_III_B_iller_ve_ilk_ilin_ilceleri_secilir()
        Using f = Ac()
            ' The title embeds the test assembly's view of Form1's version, so the assertion holds
            ' for any version number.
            Assert.Equal("İMOFiyat   Ver." & GetType(Form1).Assembly.GetName().Version.ToString() & "  Çalışma saatleri: 09:00-17:00", f.Text)
            Assert.Equal({"2025", "2026"}, f.CmbxBFYILLARI.Items.Cast(Of String)())
            Assert.Equal("2026", f.CmbxBFYILLARI.Text)
            Assert.Equal("III-B", f.CmbxYapiSiniflari.Text)
            Assert.Equal("750 TL/m²", f.LBLBf.Text)
            Assert.Equal({"ANKARA", "KONYA"}, f.CmbxIller.Items.Cast(Of String)())
            Assert.Equal({"KEÇİÖREN", "ÇANKAYA", "POLATLI"}, f.CmbxIlceler.Items.Cast(Of String)())
            Assert.True(f.RB_Betonarme.Checked AndAlso f.RB_Derin.Checked)
        End Using
    End Sub

    <SkippableFact>
    Public Sub Yil_secimi_o_yilin_siniflarini_ve_fiyatlarini_yukler()
        Using f = Ac()
            f.txtYA.Text = "100"
            ' Index 0 is 2025, the older year, which reloads the class list (14 entries) and the
            ' unit price.
            f.CmbxBFYILLARI.SelectedIndex = 0
            Assert.Equal(14, f.CmbxYapiSiniflari.Items.Count)
            Assert.Equal("600 TL/m²", f.LBLBf.Text)
            Assert.StartsWith("2025 Yılında", f.bilgi.Text)
            ' With the profit box checked, 600 TL/m² shows as 480, and 100 × 480 × 0.10 × 1.1 ×
            ' 0.75 × 0.6 = 2376.
            Assert.Equal(Tl(2376D), f.statiklistf.Text)
            ' The 2025 file has blank lines between the class groups.
            f.CmbxYapiSiniflari.SelectedIndex = 8
            Assert.Equal(9.5D, Katsayi(f, "PÜO"))
        End Using
    End Sub

    <SkippableFact>
    Public Sub Sinif_secimi_birim_fiyatini_gosterir_ve_yeniden_hesaplar()
        Using f = Ac()
            f.txtYA.Text = "100"
            f.CmbxYapiSiniflari.SelectedIndex = 0
            Assert.Equal("300 TL/m²", f.LBLBf.Text)
            ' Class index 0 has a PÜO of 11, and its unit price of 300 shows as 240, so 100 × 240
            ' × 0.11 × 1.1 × 0.75 × 0.6 = 1306.8.
            Assert.Equal(Tl(1306.8D), f.statiklistf.Text)
        End Using
    End Sub

    <SkippableFact>
    Public Sub Il_secimi_ilcelerini_listeler()
        Using f = Ac()
            ' Index 1 is KONYA; its first district becomes the selection as well as heading the
            ' list.
            f.CmbxIller.SelectedIndex = 1
            Assert.Equal({"SELÇUKLU", "MERAM", "KARATAY"}, f.CmbxIlceler.Items.Cast(Of String)())
            Assert.Equal("SELÇUKLU", f.CmbxIlceler.Text)
        End Using
    End Sub

    <SkippableFact>
    Public Sub Ilce_secimi_bolge_katsayisini_ucrete_katar()
        Using f = Ac()
            f.txtYA.Text = "100"
            f.CmbxIlceler.SelectedIndex = 1
            Assert.Equal(1.1D, Katsayi(f, "BK"))
            ' ÇANKAYA's factor of 1.1 applied to the default 2970 gives 3267.
            Assert.Equal(Tl(3267D), f.statiklistf.Text)
        End Using
    End Sub

    <SkippableFact>
    Public Sub Ucret_liste_fiyati_kdv_ve_fatura_toplamini_verir()
        Using f = Ac()
            f.txtYA.Text = "100"
            ' 2970 = 100 × 600 × 0.10 × 1.1 × 1 × 0.75 × 0.6; the VAT of 594 is 20% of that, and
            ' 2970 + 594 = 3564.
            Assert.Equal({Tl(2970D), Tl(594D), Tl(3564D)}, {f.statiklistf.Text, f.stakdv.Text, f.FATTUT.Text})
            Assert.Equal({1D, 1.1D, 10D, 0.75D, 0.6D}, {"PYK", "YSK", "PÜO", "IMHO", "HB"}.Select(Function(ad) Katsayi(f, ad)))
            ' Blanking the result and then clicking the button shows that the button recomputes
            ' the price from the current inputs.
            f.statiklistf.Text = ""
            f.Btn_Hesap.PerformClick()
            Assert.Equal(Tl(2970D), f.statiklistf.Text)
            ' A non-numeric area shows a message and zeroes all three totals instead of throwing.
            f.txtYA.Text = "abc"
            Assert.Equal("Geçerli bir yapı alanı (m²) giriniz.", f.bilgi.Text)
            Assert.Equal({"0,00 TL", "0,00 TL", "0,00 TL"}, {f.statiklistf.Text, f.stakdv.Text, f.FATTUT.Text})
        End Using
    End Sub

    <SkippableFact>
    Public Sub Saat_gunu_turkce_ayi_yili_gunu_ve_saati_her_saniye_gosterir()
        Using f = Ac()
            ' Waits more than a second so the clock has ticked at least once before its text is
            ' read.
            Bekle(1.2)
            Dim ilk As String = f.saat.Text
            Dim tr As New CultureInfo("tr-TR")
            Dim simdi As Date = Now
            ' Month and day names come from tr-TR and are upper-cased with that culture, which
            ' keeps the dotted İ; the day of the month and the hour are not zero-padded.
            Assert.Matches("^" & simdi.Day & " " & tr.DateTimeFormat.GetMonthName(simdi.Month).ToUpper(tr) & " " & simdi.Year & " " &
                           tr.DateTimeFormat.GetDayName(simdi.DayOfWeek).ToUpper(tr) & ", Saat: \d{1,2}:\d\d:\d\d$", ilk)
            Bekle(1.2)
            Assert.NotEqual(ilk, f.saat.Text)
        End Using
    End Sub

    <SkippableFact>
    Public Sub Bilgi_dugmesi_guncelleme_notunu_kurulum_konumuyla_gosterir()
        Using f = Ac()
            Dim baslik As String = Nothing, metin As String = Nothing
            ' The message box is modal and blocks the click call, so a WinForms timer polls every
            ' 100 ms from inside the box's own message loop to find and close it.
            Using kapatici As New Timer With {.Interval = 100}
                AddHandler kapatici.Tick, Sub()
                                              ' Any open form other than f is taken to be the
                                              ' message box.
                                              Dim kutu As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(k) k IsNot f)
                                              If kutu Is Nothing Then Return
                                              ' Stopping first keeps later ticks from touching the
                                              ' box after it closes.
                                              kapatici.Stop()
                                              baslik = kutu.Text
                                              ' Mono's message box keeps its text in this field.
                                              metin = kutu.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kutu)
                                              kutu.Close()
                                          End Sub
                kapatici.Start()
                ' The call returns only once the timer has closed the box, so baslik and metin are
                ' filled in by the time the asserts run.
                f.BtnBilgi.PerformButtonClick()
            End Using
            Assert.Equal("Güncelleme bilgileri", baslik)
            Assert.EndsWith("4) Kurulum konumu: " & Klasor & "\", metin)
        End Using
    End Sub

    <SkippableFact>
    Public Sub PUO_tam_satiri_iki_satir_arasini_ilk_satirin_altini_son_satirin_ustunu_ve_sinif_sutununu_okur()
        Using f = Ac()
            ' The four areas cover an exact table row, a value between two rows, one below the
            ' first row and one above the last row; each pair is an Object array, so CDec unboxes
            ' the expected value.
            For Each durum In {({"200", 9D}), ({"150", 9.5D}), ({"50", 5D}), ({"6000", 5.6D})}
                f.txtYA.Text = durum(0)
                Assert.Equal(CDec(durum(1)), Katsayi(f, "PÜO"))
            Next
            f.txtYA.Text = "100"
            ' Class indices 0, 2, 5, 8 and 11 at 100 m² read different columns of the same table,
            ' giving 11, 10.5, 10, 9.5 and 9.
            For Each durum In {({0, 11D}), ({2, 10.5D}), ({5, 10D}), ({8, 9.5D}), ({11, 9D})}
                f.CmbxYapiSiniflari.SelectedIndex = durum(0)
                Assert.Equal(CDec(durum(1)), Katsayi(f, "PÜO"))
            Next
        End Using
        ' Under the Turkish culture, where the comma is the decimal mark, 7.9 in PUO.txt stays 7.9.
        Dim kultur As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is switched before the form opens, so the form's file reading happens under
        ' tr-TR. The Finally block restores it, so later tests in the same thread are unaffected.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("tr-TR")
        Try
            Using f = Ac()
                f.txtYA.Text = "250"
                Assert.Equal(8.8167D, Katsayi(f, "PÜO"))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultur
        End Try
    End Sub

    <SkippableFact>
    Public Sub Proje_adedi_katsayisi()
        Using f = Ac()
            f.txtYA.Text = "100"
            ' Zero projects yields the same factor as one project.
            For Each durum In {({"0", 1D}), ({"1", 1D}), ({"2", 1.5D}), ({"3", 1.75D}), ({"5", 2.05D})}
                f.txtPROJEADET.Text = durum(0)
                Assert.Equal(CDec(durum(1)), Katsayi(f, "PYK"))
            Next
        End Using
    End Sub

    <SkippableFact>
    Public Sub Tasiyici_sistem_ve_temel_katsayisi()
        Using f = Ac()
            f.txtYA.Text = "100"
            ' Each row checks one button from each option group; checking a radio button clears
            ' the other buttons in its group.
            For Each durum In {({f.RB_Kagir, f.RB_Yüzeysel, 1D}), ({f.RB_Kagir, f.RB_Derin, 1D}), ({f.RB_Betonarme, f.RB_Derin, 1.1D}),
                               ({f.RB_Celik, f.RB_Yüzeysel, 1.1D}), ({f.RB_Celik, f.RB_Derin, 1.2D})}
                durum(0).Checked = True
                durum(1).Checked = True
                Assert.Equal(CDec(durum(2)), Katsayi(f, "YSK"))
            Next
        End Using
    End Sub

    <SkippableFact>
    Public Sub Hizmet_bolumleri_toplanir_hicbiri_yoksa_fiyat_sifirdir()
        Using f = Ac()
            f.txtYA.Text = "100"
            Dim bolumler() As CheckBox = {f.cbxONERI, f.cbxONPROJE, f.cbxUYGULAMAPROJESI, f.cbxMETRAJ, f.cbxFenniMesuliyet}
            ' Clearing the only part checked by default leaves HB at 0, which makes the price 0.
            f.cbxUYGULAMAPROJESI.Checked = False
            Assert.Equal(0D, Katsayi(f, "HB"))
            Assert.Equal(Tl(0D), f.statiklistf.Text)
            Dim paylar() As Decimal = {0.1D, 0.15D, 0.6D, 0.15D, 0.6D}
            ' Each part is checked on its own and then cleared, so each assertion sees only that
            ' part's share.
            For i As Integer = 0 To 4
                bolumler(i).Checked = True
                Assert.Equal(paylar(i), Katsayi(f, "HB"))
                bolumler(i).Checked = False
            Next
            For Each bolum In bolumler
                bolum.Checked = True
            Next
            ' With all five checked, the shares 0.1 + 0.15 + 0.6 + 0.15 + 0.6 add up to 1.6.
            Assert.Equal(1.6D, Katsayi(f, "HB"))
        End Using
    End Sub

    <SkippableFact>
    Public Sub Muteahhit_kari_kutusu_birim_fiyattan_yuzde_25_i_cikarir()
        Using f = Ac()
            f.txtYA.Text = "100"
            Assert.Contains(String.Format("{0:f2}", 600D) & " TL/m²", f.bilgi.Text)
            ' Without the profit deduction, the full 750 TL/m² is used: 100 × 750 × 0.10 × 1.1 ×
            ' 0.75 × 0.6 = 3712.5.
            f.ChxBx_KarDurumu.Checked = False
            Assert.Contains(String.Format("{0:f2}", 750D) & " TL/m²", f.bilgi.Text)
            Assert.Equal(Tl(3712.5D), f.statiklistf.Text)
        End Using
    End Sub

    <SkippableFact>
    Public Sub KDV_orani()
        Using f = Ac()
            f.txtYA.Text = "100"
            f.TxtKDV.Text = "18"
            ' At 18%, 2970 × 0.18 = 534.6 and the total is 3504.6; at 0% the total equals the list
            ' price.
            Assert.Equal({Tl(534.6D), Tl(3504.6D)}, {f.stakdv.Text, f.FATTUT.Text})
            f.TxtKDV.Text = "0"
            Assert.Equal({Tl(0D), Tl(2970D)}, {f.stakdv.Text, f.FATTUT.Text})
        End Using
    End Sub
End Class
