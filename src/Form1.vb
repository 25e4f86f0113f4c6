' A price calculator form that loads a year's unit-price list, a table of area-based rates (PÜO),
' and province and district coefficient files from the install folder, then multiplies them into a
' list price, a tax amount and a total whenever an input changes. Form1_Load sets up the folder,
' fills the combos and loads the rate table, and only then sets FormYuklendi so that Hesapla stops
' exiting early. SAY, SR and MT are parse counters shared by every file reader, so each reader
' resets them before and after it runs. Changing a combo fires its handler, which reloads the
' dependent data and then calls Hesapla.
Imports Microsoft.VisualBasic.FileIO
Public Class Form1
    ''' <summary>
    ''' Replaced in Form1_Load by the folder read from the registry; every data path is built by
    ''' appending to this value, so it must end with a backslash.
    ''' </summary>
    Dim KURULANYER As String = "D:\IMOFIYAT\"
    Dim SeciliBFDosyasi As String
    ''' <summary>
    ''' Parsed price rows: row n is line n of the selected file, and column k is its k-th comma
    ''' field, with column 0 unused.
    ''' </summary>
    Dim BF(100, 10) As String
    Dim GUN(8) As String
    Dim AY(13) As String
    Dim ILLER(100) As String
    Dim ILCELER(100, 50) As String
    Dim OKUNANVERİ(100) As String
    Dim IMO_PUO(200, 6) As Decimal
    Dim IMOBK As Decimal
    ''' <summary>
    ''' SAYARC is the number of lines the last DOSYAOKUYUCU call read. SAY, SR and MT are running
    ''' field, row and column counters shared by all file parsers.
    ''' </summary>
    Dim ILIM, ILADET, ILCEM, ILCEADET, SAYARC, SR, SAY, MT As Integer
    Dim FormYuklendi As Boolean = False
    Private Sub BtnBilgi_ButtonClick(sender As Object, e As EventArgs) Handles BtnBilgi.ButtonClick
        MsgBox("Bu güncelleme de" & vbCrLf &
               "1) Müteahhit karsız ve genel gidersiz hesap yöntemi eklendi." & vbCrLf &
               "2) Saat ve tarih bilgisinde görülen bir hata düzeltildi." & vbCrLf &
               "3) Kurulabilir sürüme geçildi." & vbCrLf &
               "4) Kurulum konumu: " & KURULANYER, MsgBoxStyle.Information, "Güncelleme bilgileri")
    End Sub

    Private Sub CmbxBFYILLARI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbxBFYILLARI.SelectedIndexChanged
        If CmbxBFYILLARI.SelectedIndex = -1 Then Exit Sub
        ' The year entry plus the fixed suffix gives the file name, so the year "2024" opens
        ' BIRIMFIYATLAR\2024BirimFiyatList.txt.
        Dim dosyaadi As String = CmbxBFYILLARI.Items(CmbxBFYILLARI.SelectedIndex).ToString().Trim() & "BirimFiyatList.txt"
        Dim dosyayolu As String = KURULANYER & "BIRIMFIYATLAR\" & dosyaadi
        DOSYAOKUYUCU(dosyayolu)
        SeciliBFDosyasi = dosyayolu
        ' Clearing the array stops rows from a longer, earlier file from staying behind when a
        ' shorter year is loaded.
        Array.Clear(BF, 0, BF.Length)
        CmbxYapiSiniflari.Items.Clear()
        CmbxYS.Items.Clear()
        CmbxBirimFiyat.Items.Clear()

        For Yi As Integer = 1 To SAYARC
            If String.IsNullOrWhiteSpace(OKUNANVERİ(Yi)) Then Continue For
            Dim satirParcalari() As String = OKUNANVERİ(Yi).Split(","c)
            For SUT As Integer = 0 To satirParcalari.Length - 1
                ' Surrounding double quotes and spaces are trimmed from each field; field 0 goes
                ' to column 1.
                BF(Yi, SUT + 1) = satirParcalari(SUT).Trim(Chr(34), " "c)
            Next
        Next
        ' The three combos get one entry per non-blank row, in the same order, so an index in one
        ' names the same row in the others. CmbxYS gets the class text before the first dash, such
        ' as "III" from "III-B".
        For ysYi As Integer = 1 To SAYARC
            If String.IsNullOrEmpty(BF(ysYi, 1)) Then Continue For
            CmbxYapiSiniflari.Items.Add(BF(ysYi, 1))
            CmbxBirimFiyat.Items.Add(BF(ysYi, 2))
            CmbxYS.Items.Add(BF(ysYi, 1).Split("-"c)(0))
        Next
        SAY = 0 : MT = 0 : SR = 0

        ' The default class is the first entry starting with "III-B", then the first starting with
        ' "III-A", then entry 0. All three combos are set to it.
        If CmbxYapiSiniflari.Items.Count > 0 Then
            Dim varsayilanIndex As Integer = -1
            For i As Integer = 0 To CmbxYapiSiniflari.Items.Count - 1
                If CmbxYapiSiniflari.Items(i).ToString().StartsWith("III-B", StringComparison.OrdinalIgnoreCase) Then
                    varsayilanIndex = i
                    Exit For
                End If
            Next
            If varsayilanIndex = -1 Then
                For i As Integer = 0 To CmbxYapiSiniflari.Items.Count - 1
                    If CmbxYapiSiniflari.Items(i).ToString().StartsWith("III-A", StringComparison.OrdinalIgnoreCase) Then
                        varsayilanIndex = i
                        Exit For
                    End If
                Next
            End If
            If varsayilanIndex = -1 Then
                varsayilanIndex = 0
            End If
            CmbxYapiSiniflari.SelectedIndex = varsayilanIndex
            CmbxBirimFiyat.SelectedIndex = varsayilanIndex
            CmbxYS.SelectedIndex = varsayilanIndex
            LBLBf.Text = CmbxBirimFiyat.Text & " TL/m²"
        End If
        Hesapla()
    End Sub
    Private Sub CmbxYapiSiniflari_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbxYapiSiniflari.SelectedIndexChanged
        If CmbxYapiSiniflari.SelectedIndex = -1 Then Exit Sub
        ' Index syncing only holds because the three combos were filled together from the same
        ' rows.
        CmbxBirimFiyat.SelectedIndex = CmbxYapiSiniflari.SelectedIndex
        LBLBf.Text = CmbxBirimFiyat.Text & " TL/m²"
        CmbxYS.SelectedIndex = CmbxYapiSiniflari.SelectedIndex
        Hesapla()
    End Sub
    Private Sub CmbxIller_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbxIller.SelectedIndexChanged
        CmbxIlceler.Items.Clear()
        ' The counters are reset here because this handler also fires during Form1_Load while the
        ' province combo is being set, before Load resets them itself.
        SAY = 0 : MT = 0 : SR = 0
        Using IlceReader As New TextFieldParser(KURULANYER & "BolgeKatsayilari\" & CmbxIller.Text & ".txt")
            IlceReader.TextFieldType = FieldType.Delimited
            IlceReader.SetDelimiters(",")
            Dim currentRow As String()
            While Not IlceReader.EndOfData
                Try
                    currentRow = IlceReader.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        ' Fields are taken in name–coefficient pairs, counted across the whole
                        ' file rather than per line. A file "A,1.05" then "B,1.10" gives districts
                        ' A and B, at rows 1 and 2.
                        If (SAY Mod 2) = 0 Then
                            SR += 1 : MT = 1
                            CmbxIlceler.Items.Add(currentField)
                            ILCELER(SR, MT) = currentField
                        Else
                            MT = 2
                            ILCELER(SR, MT) = currentField
                        End If
                        SAY += 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & " is not valid and will be skipped.")
                End Try
            End While
        End Using
        ' Selecting the first district fires its handler, which sets IMOBK from the new list.
        If CmbxIlceler.Items.Count > 0 Then CmbxIlceler.SelectedIndex = 0
        SAY = 0 : MT = 0 : SR = 0
    End Sub
    Private Sub CmbxIlceler_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbxIlceler.SelectedIndexChanged
        If CmbxIlceler.SelectedIndex = -1 Then Exit Sub
        ' Rows start at 1 while combo indexes start at 0, hence +1. Val reads the leading number
        ' with a dot as the decimal point, so "1.05" gives 1.05.
        IMOBK = Val(ILCELER(CmbxIlceler.SelectedIndex + 1, 2))
        Hesapla()
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GUN(1) = "PAZARTESİ" : GUN(2) = "SALI" : GUN(3) = "ÇARŞAMBA" : GUN(4) = "PERŞEMBE" : GUN(5) = "CUMA" : GUN(6) = "CUMARTESİ" : GUN(7) = "PAZAR"
        AY(1) = "OCAK" : AY(2) = "ŞUBAT" : AY(3) = "MART" : AY(4) = "NİSAN" : AY(5) = "MAYIS" : AY(6) = "HAZİRAN" : AY(7) = "TEMMUZ" : AY(8) = "AĞUSTOS" : AY(9) = "EYLÜL" : AY(10) = "EKİM" : AY(11) = "KASIM" : AY(12) = "ARALIK"
        ' Mid on Now works on its string form. With a time such as "17:05" at characters 12–16,
        ' this gives 1705, and any value above 1659 closes the program unless the computer name
        ' contains the listed text.
        If InStr(My.Computer.Name.ToString, "OFISPC01", CompareMethod.Text) = 0 And Val(Mid(Now, 12, 2) & Mid(Now, 15, 2)) > 1659 Then
            MsgBox("Kusuru bakma saat 5'ten sonra çalışmıyorum!" & vbCrLf & "Patron kızıyor.  :)", MsgBoxStyle.Critical, "YASAL UYARI")
            End
        End If
        Text = "İMOFiyat   Ver." & My.Application.Info.Version.ToString & "  Çalışma saatleri: 09:00-17:00"
        ' Falls back to the default folder when the stored folder does not exist, then adds a
        ' trailing backslash so that later concatenations form valid paths.
        KURULANYER = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ZalvoVia\IMOfiyat", "Klasor", Nothing)
        If Not My.Computer.FileSystem.DirectoryExists(KURULANYER) Then KURULANYER = "D:\IMOFIYAT\"
        If Strings.Right(KURULANYER, 1) <> "\" Then KURULANYER = KURULANYER & "\"
        If Not My.Computer.FileSystem.DirectoryExists(KURULANYER) Then
            MsgBox("Programı yeniden yönetici yetkileriyle kurunuz.")
            End
        End If
        CmbxBFYILLARI.Items.Clear()
        For Each BFDOSYAYOLU As String In My.Computer.FileSystem.GetFiles(KURULANYER & "BIRIMFIYATLAR", FileIO.SearchOption.SearchTopLevelOnly, "*.txt")
            Dim BFDOSYADI As String = My.Computer.FileSystem.GetName(BFDOSYAYOLU)
            ' Only files whose first four characters read as a number above 2000 and whose name
            ' contains "BirimFiyatList" are listed, by that four-character year.
            If Val(Microsoft.VisualBasic.Left(BFDOSYADI, 4)) > 2000 And BFDOSYADI.Contains("BirimFiyatList") Then CmbxBFYILLARI.Items.Add(Microsoft.VisualBasic.Left(BFDOSYADI, 4))
        Next
        ' Selecting the last year listed loads its price list at once. Its Hesapla call exits
        ' because FormYuklendi is still false.
        If CmbxBFYILLARI.Items.Count > 0 Then CmbxBFYILLARI.SelectedIndex = CmbxBFYILLARI.Items.Count - 1
        RB_Betonarme.Checked = True
        RB_Derin.Checked = True
        SAY = 0 : SR = 0 : MT = 0
        Using PUOREADER As New TextFieldParser(KURULANYER & "PUO.txt")
            PUOREADER.TextFieldType = FieldType.Delimited
            PUOREADER.SetDelimiters(",")
            Dim currentRow As String()
            While Not PUOREADER.EndOfData
                Try
                    currentRow = PUOREADER.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        ' Values are placed six per row, counting across line breaks, so rows stay
                        ' aligned only if the file holds a multiple of six numbers.
                        If (SAY Mod 6) = 0 Then
                            SR += 1 : MT = 1
                            IMO_PUO(SR, MT) = Val(currentField)
                        Else
                            MT += 1
                            IMO_PUO(SR, MT) = Val(currentField)
                        End If
                        SAY += 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Satır " & ex.Message & " geçerli değil ben bu satırı atlıyorum.")
                End Try
            End While
            ' The row count is kept as text on the form. Hesapla reads it back with Val to bound
            ' its table search; the leading space from Str does not affect Val.
            StatikList.Text = Str(SR)
        End Using
        SAY = 0 : MT = 0 : SR = 0
        Using SUBEREADER As New TextFieldParser(KURULANYER & "BolgeKatsayilari\SubeListesi.txt")
            SUBEREADER.TextFieldType = FieldType.Delimited
            SUBEREADER.SetDelimiters(",")
            Dim currentRow As String()
            While Not SUBEREADER.EndOfData
                Try
                    currentRow = SUBEREADER.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        ' Every field becomes one province, whether the fields are on one line or
                        ' many.
                        SAY += 1
                        ILLER(SAY) = currentField
                        CmbxIller.Items.Add(currentField)
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & " is not valid and will be skipped.")
                End Try
            End While
        End Using
        ILADET = SAY
        If ILIM > ILADET Or ILIM < 1 Then ILIM = 0
        ' Setting the index fires CmbxIller_SelectedIndexChanged, which loads that province's
        ' districts.
        If CmbxIller.Items.Count > 0 Then CmbxIller.SelectedIndex = ILIM
        SAY = 0 : MT = 0 : SR = 0
        CmbxIlceler.Items.Clear()
        ' The district file is read again here, and the list the handler built is replaced with
        ' the same entries, so that ILCEADET gets a count.
        Using ILCEREADER As New TextFieldParser(KURULANYER & "BolgeKatsayilari\" & CmbxIller.Text & ".txt")
            ILCEREADER.TextFieldType = FieldType.Delimited
            ILCEREADER.SetDelimiters(",")
            Dim currentRow As String()
            While Not ILCEREADER.EndOfData
                Try
                    currentRow = ILCEREADER.ReadFields()
                    Dim currentField As String
                    For Each currentField In currentRow
                        If (SAY Mod 2) = 0 Then
                            SR += 1 : MT = 1
                            CmbxIlceler.Items.Add(currentField)
                            ILCELER(SR, MT) = currentField
                        Else
                            MT = 2
                            ILCELER(SR, MT) = currentField
                        End If
                        SAY += 1

                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & " is not valid and will be skipped.")
                End Try
            End While
        End Using
        ILCEADET = SR : SAY = 0 : MT = 0 : SR = 0
        ' Falls back to the first district when the stored choice is outside 1 to ILCEADET.
        If ILCEM > ILCEADET Or ILCEM < 1 Then ILCEM = 1
        If CmbxIlceler.Items.Count >= ILCEM Then CmbxIlceler.SelectedIndex = ILCEM - 1
        ' From here on, changes to any input recalculate at once.
        FormYuklendi = True
        Hesapla()
    End Sub
    ''' <summary>
    ''' One handler lets every checkbox, radio button and text box that feeds the price recalculate
    ''' as soon as it changes.
    ''' </summary>
    Private Sub AnlikHesapTetikleyici(sender As Object, e As EventArgs) Handles cbxFenniMesuliyet.CheckedChanged, cbxMETRAJ.CheckedChanged, cbxONERI.CheckedChanged, cbxONPROJE.CheckedChanged, cbxUYGULAMAPROJESI.CheckedChanged, RB_Betonarme.CheckedChanged, RB_Celik.CheckedChanged, RB_Derin.CheckedChanged, RB_Kagir.CheckedChanged, RB_Yüzeysel.CheckedChanged, txtPROJEADET.TextChanged, txtYA.TextChanged, ChxBx_KarDurumu.CheckedChanged, TxtKDV.TextChanged
        Hesapla()
    End Sub
    Private Sub Btn_Hesap_Click(sender As Object, e As EventArgs) Handles Btn_Hesap.Click
        Hesapla()
    End Sub
    Private Sub Hesapla()
        ' Nothing is computed until loading has finished and both a year and a class are selected.
        If Not FormYuklendi OrElse CmbxYapiSiniflari.SelectedIndex = -1 OrElse CmbxBFYILLARI.SelectedIndex = -1 Then Exit Sub
        Dim YapiAlani, BirimFiyat, PUO, HizmetBolumleriKatsayisi, YapiSistemiKatsayisi As Decimal
        Dim IMHO As Decimal = 0.75
        Dim ProjeAdediKatsayisi, BK As Decimal
        YapiAlani = Val(txtYA.Text)
        ' A non-numeric or empty area gives 0 through Val, so the fields are zeroed and a prompt
        ' is shown instead of a price.
        If YapiAlani <= 0 Then
            bilgi.Text = "Geçerli bir yapı alanı (m²) giriniz."
            statiklistf.Text = "0,00 TL"
            stakdv.Text = "0,00 TL"
            FATTUT.Text = "0,00 TL"
            Exit Sub
        End If
        BirimFiyat = Val(CmbxBirimFiyat.Text)
        ' Removes a 25% markup, so 1000 becomes 800.
        If ChxBx_KarDurumu.CheckState = CheckState.Checked Then BirimFiyat = BirimFiyat / 1.25D


        ' The checked services add up. With all five checked the factor is 1.6, and with none it
        ' is 0, which makes the price 0.
        If cbxONERI.Checked = True Then HizmetBolumleriKatsayisi += 0.1D
        If cbxONPROJE.Checked = True Then HizmetBolumleriKatsayisi += 0.15D
        If cbxUYGULAMAPROJESI.Checked = True Then HizmetBolumleriKatsayisi += 0.6D
        If cbxMETRAJ.Checked = True Then HizmetBolumleriKatsayisi += 0.15D
        If cbxFenniMesuliyet.Checked = True Then HizmetBolumleriKatsayisi += 0.6D

        Dim UstAlan, AltAlan, DURUM As Integer
        Dim AltPUO, UstPUO As Double

        Dim YSK As Integer = 0
        ' The two groups add up to a sum: masonry 1, concrete 2, steel 3, plus shallow 1 or deep
        ' 2. A sum of 2–3 gives 1.0, 4 gives 1.1 and 5 gives 1.2. For example, steel on deep is 5,
        ' so 1.2. With no button checked YapiSistemiKatsayisi stays 0 and the price comes out 0.
        If RB_Kagir.Checked = True Then YSK += 1
        If RB_Betonarme.Checked = True Then YSK += 2
        If RB_Celik.Checked = True Then YSK += 3
        If RB_Yüzeysel.Checked = True Then YSK += 1
        If RB_Derin.Checked = True Then YSK += 2
        If YSK > 0 And YSK < 4 Then YapiSistemiKatsayisi = 1
        If YSK = 4 Then YapiSistemiKatsayisi = 1.1
        If YSK = 5 Then YapiSistemiKatsayisi = 1.2


        Dim PROJEADET As Integer = Val(txtPROJEADET.Text)
        If PROJEADET <= 1 Then ProjeAdediKatsayisi = 1
        If PROJEADET = 2 Then ProjeAdediKatsayisi = 1.5
        If PROJEADET = 3 Then ProjeAdediKatsayisi = 1.75
        ' Beyond three projects, each extra project adds 0.15; five projects give 1.75 + 0.15 × 2
        ' = 2.05.
        If PROJEADET > 3 Then ProjeAdediKatsayisi = 1.75D + (0.15D * (PROJEADET - 3))

        AltPUO = 0
        AltAlan = 0
        UstPUO = 0
        UstAlan = 0
        ' The class is read from the combo itself, as blank rows of the price file are skipped
        ' when the combo is filled and so do not match its index.
        Dim YSNO As String = CmbxYapiSiniflari.SelectedItem.ToString()
        ' The class is the text before the first dash, so "III-B" gives "III". An entry with no
        ' dash, or with a dash first, falls to the Case Else default, column 4.
        Dim TireYeri As Integer = InStr(YSNO, "-")
        Dim YSKAT As String
        If TireYeri > 1 Then
            YSKAT = Mid(YSNO, 1, TireYeri - 1)
        Else
            YSKAT = ""
        End If
        Dim PUOSutunu As Integer
        Select Case YSKAT
            Case "I"
                PUOSutunu = 2
            Case "II"
                PUOSutunu = 3
            Case "III"
                PUOSutunu = 4
            Case "IV"
                PUOSutunu = 5
            Case "V"
                PUOSutunu = 6
            Case Else
                PUOSutunu = 4
        End Select
        DURUM = 0
        ' Scans the table in row order, so rows are assumed to be sorted by increasing area.
        For HKI As Integer = 1 To Val(StatikList.Text)
            If IMO_PUO(HKI, 1) = YapiAlani Then 'ÖZEL DURUM HİÇBİR TAŞMA YOK
                PUO = IMO_PUO(HKI, PUOSutunu)
                DURUM = 2
                Exit For
            ElseIf IMO_PUO(HKI, 1) > YapiAlani And DURUM = 0 Then '01 TAŞMA SIFIRA BÖLÜNME HATASI DÜZELTİLDİ
                UstAlan = IMO_PUO(HKI, 1) : AltAlan = IMO_PUO(HKI - 1, 1) : AltPUO = IMO_PUO(HKI - 1, PUOSutunu) : UstPUO = IMO_PUO(HKI, PUOSutunu) : DURUM = 1
            End If
        Next
        ' Linear interpolation between the bracketing rows. For rows 100→10 and 200→8, an area of
        ' 150 gives 10 + (8 − 10) / 100 × 50 = 9. The areas are held as Integer, so table areas
        ' are stored as whole numbers.
        If DURUM = 1 AndAlso UstAlan - AltAlan <> 0 Then
            PUO = AltPUO + (UstPUO - AltPUO) / (UstAlan - AltAlan) * (YapiAlani - AltAlan)
        ElseIf DURUM = 0 AndAlso Val(StatikList.Text) > 0 Then
            PUO = IMO_PUO(CInt(Val(StatikList.Text)), PUOSutunu)
        End If
        BK = IMOBK

        bilgi.Text = CmbxBFYILLARI.SelectedItem.ToString() & " Yılında " &
                    YapiAlani.ToString & " m² , " &
                    String.Format("{0:f2}", BirimFiyat) & " TL/m², " &
                     "PYK=" & ProjeAdediKatsayisi.ToString & " , " &
                     "YSK=" & YapiSistemiKatsayisi.ToString & " , " &
                     "PÜO=" & String.Format("{0:f4}", PUO) & " , " &
                     "IMHO=" & IMHO.ToString & " , " &
                     "HB=" & HizmetBolumleriKatsayisi.ToString & " , " &
                     "BK=" & BK.ToString

        ' For example, 100 m², 1000 TL/m², a system factor of 1.1, a PÜO of 9, IMHO 0.75, one
        ' project, a service factor of 0.6 and BK 1 give 100×1000×1.1×9×0.75×1×0.6×1/100 = 4455
        ' TL.
        Dim ListeFiyati As Decimal = YapiAlani * BirimFiyat * YapiSistemiKatsayisi * PUO * IMHO * ProjeAdediKatsayisi * HizmetBolumleriKatsayisi * BK / 100
        statiklistf.Text = String.Format("{0:f2}", ListeFiyati) & " TL"
        statiklistf.Tag = ListeFiyati.ToString

        ' The tax box holds a percentage, so 20 gives 0.2, and the total is then 1.2 times the
        ' list price.
        Dim KDV As Decimal = Val(TxtKDV.Text) / 100
        stakdv.Text = String.Format("{0:f2}", (ListeFiyati * KDV)) & " TL"
        stakdv.Tag = (ListeFiyati * KDV).ToString
        FATTUT.Text = String.Format("{0:f2}", (ListeFiyati * (1 + KDV))) & " TL"
    End Sub
    Private Sub timer_saat_Tick(sender As Object, e As EventArgs) Handles timer_saat.Tick
        Dim dk, sn As String
        If Now.Minute < 10 Then
            dk = "0" & Now.Minute.ToString
        Else
            dk = Now.Minute.ToString
        End If
        If Now.Second < 10 Then
            sn = "0" & Now.Second.ToString
        Else
            sn = Now.Second.ToString
        End If

        ' DayOfWeek counts Sunday as 0 and Monday as 1, so Sunday is mapped to 7 to use GUN's
        ' Monday-first order. Minutes and seconds are padded to two digits, but the hour is not.
        saat.Text = Now.Day.ToString & " " & AY(Now.Month) & " " & Now.Year.ToString & " " & GUN(If(Now.DayOfWeek = DayOfWeek.Sunday, 7, CInt(Now.DayOfWeek))) & ", Saat: " & Now.Hour.ToString & ":" & dk & ":" & sn
    End Sub
    Sub DOSYAOKUYUCU(ByVal DOSYANINADI As String)
        SAYARC = 0
        ' Lines are stored in OKUNANVERİ from index 1 and SAYARC ends at the line count, which is
        ' the upper bound the price parser loops to.
        Dim VeriOkuyucu As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(DOSYANINADI)
        While Not VeriOkuyucu.EndOfStream
            SAYARC += 1
            OKUNANVERİ(SAYARC) = VeriOkuyucu.ReadLine()
        End While
        VeriOkuyucu.Close()
    End Sub
End Class
