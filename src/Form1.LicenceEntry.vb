Imports System.IO
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a licence file the user picks, decodes it into an expiry date, a licence type and an
    ''' owner name, and shows them on the form with the days that remain. The file text is split
    ''' into fixed 10-character blocks, and each block is looked up in a table that maps it to one
    ''' character. Characters 1–100 give the expiry date, 101–250 give the type, and 251 to the end
    ''' give the owner. The raw text is then copied unchanged to resources\rubiksway.txt, whether or
    ''' not the licence has expired, and the form closes.
    ''' </summary>
    Private Sub lisansgir_Click(sender As Object, e As EventArgs) Handles lisansgir.Click
        ' Clearing the four boxes first means a cancelled dialog leaves them empty instead of
        ' showing an earlier licence.
        lisansbitis.Text = ""
        lisanssahibi.Text = ""
        lisanssuresi.Text = ""
        lisansturu.Text = ""
        Dim gun As Integer
        ' The dialog only suggests a default file name and filters the list to the .pdsl
        ' extension, so the user can still pick any file.
        Dim dosyaadi As OpenFileDialog = New OpenFileDialog()
        dosyaadi.FileName = "Licence"
        dosyaadi.DefaultExt = ".pdsl"
        dosyaadi.Filter = "DORSAVO Licence (.pdsl)|*.pdsl"
        ' On cancel the method ends here, so nothing is decoded or written and no flag or label
        ' changes.
        If dosyaadi.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' StreamReader reads as UTF-8 unless the file has a byte-order mark. Any token that
        ' contains a non-ASCII character matches only if the file was saved in a compatible
        ' encoding.
        Dim baglanti As StreamReader = New StreamReader(dosyaadi.FileName)
        ' The whole text is kept in the form-level field aa, because both the decoding and the
        ' copy written at the end use it.
        aa = (baglanti.ReadToEnd())
        Dim konum1 As Integer
        koda = ""
        ' This loop reads blocks at 1, 11, …, 91, which is exactly ten blocks covering characters
        ' 1–100. The result is therefore at most ten characters, which is enough for a date such
        ' as 31/12/2030 when the table yields digits and slashes.
        For konum1 = 1 To 100 Step 10
            ' Each 10-character block is compared against every token in the table. The tokens all
            ' differ, so at most one comparison succeeds, and its character is stored in kod. Mid
            ' returns a shorter string or an empty string when the block runs past the end of aa,
            ' and such a block matches no token.
            If Mid(aa, konum1, 10) = "145A5WcA92" Then kod = "A"
            If Mid(aa, konum1, 10) = "975AS2H4p7" Then kod = "B"
            If Mid(aa, konum1, 10) = "149IE75fgQ" Then kod = "C"
            If Mid(aa, konum1, 10) = "97643faA32" Then kod = "Ç"
            If Mid(aa, konum1, 10) = "864FSA2s3a" Then kod = "D"
            If Mid(aa, konum1, 10) = "asd4Aas862" Then kod = "E"
            If Mid(aa, konum1, 10) = "ASF12A6s86" Then kod = "F"
            If Mid(aa, konum1, 10) = "760OFf5AW4" Then kod = "G"
            If Mid(aa, konum1, 10) = "FSS85S2A1s" Then kod = "Ğ"
            If Mid(aa, konum1, 10) = "HuHka5227a" Then kod = "H"
            If Mid(aa, konum1, 10) = "PNG475Ascs" Then kod = "I"
            If Mid(aa, konum1, 10) = "OKkLmN7A52" Then kod = "İ"
            If Mid(aa, konum1, 10) = "00A10AeRww" Then kod = "J"
            If Mid(aa, konum1, 10) = "45AebA32Qr" Then kod = "K"
            If Mid(aa, konum1, 10) = "asoop45A6a" Then kod = "L"
            If Mid(aa, konum1, 10) = "651GoGgy62" Then kod = "M"
            If Mid(aa, konum1, 10) = "ygyYh8gyy2" Then kod = "N"
            If Mid(aa, konum1, 10) = "HNKigj755j" Then kod = "O"
            If Mid(aa, konum1, 10) = "754yqtk4LK" Then kod = "Ö"
            If Mid(aa, konum1, 10) = "erwqq75WQw" Then kod = "P"
            If Mid(aa, konum1, 10) = "Aa28w8Sw2W" Then kod = "R"
            If Mid(aa, konum1, 10) = "e8Ee52rA6e" Then kod = "S"
            If Mid(aa, konum1, 10) = "efa5eaA2e5" Then kod = "Ş"
            If Mid(aa, konum1, 10) = "e634E1E5e1" Then kod = "T"
            If Mid(aa, konum1, 10) = "185wq2fD5d" Then kod = "U"
            If Mid(aa, konum1, 10) = "1435A8RRwf" Then kod = "Ü"
            If Mid(aa, konum1, 10) = "895YThY5Us" Then kod = "V"
            If Mid(aa, konum1, 10) = "ABC2B5G3eA" Then kod = "Y"
            If Mid(aa, konum1, 10) = "92578yuAmn" Then kod = "Z"
            If Mid(aa, konum1, 10) = "wmanEE4E4a" Then kod = "X"
            If Mid(aa, konum1, 10) = "A2sS2fa2GG" Then kod = "W"
            If Mid(aa, konum1, 10) = "19jhlaOO97" Then kod = "Q"
            If Mid(aa, konum1, 10) = "8544A4A5As" Then kod = " "
            If Mid(aa, konum1, 10) = "uTlA547As8" Then kod = "a"
            If Mid(aa, konum1, 10) = "udA55lİ6ha" Then kod = "b"
            If Mid(aa, konum1, 10) = "76lK5gyih1" Then kod = "c"
            If Mid(aa, konum1, 10) = "e8KJ6b85OI" Then kod = "ç"
            If Mid(aa, konum1, 10) = "wsxzdrHU92" Then kod = "d"
            If Mid(aa, konum1, 10) = "JUs85LK2n7" Then kod = "e"
            If Mid(aa, konum1, 10) = "886uUyY4uY" Then kod = "f"
            If Mid(aa, konum1, 10) = "rtg489jbDf" Then kod = "g"
            If Mid(aa, konum1, 10) = "ertasFFSE2" Then kod = "ğ"
            If Mid(aa, konum1, 10) = "H78wq2qw5L" Then kod = "h"
            If Mid(aa, konum1, 10) = "78524AWSKI" Then kod = "ı"
            If Mid(aa, konum1, 10) = "87596uuuuU" Then kod = "i"
            If Mid(aa, konum1, 10) = "11101Al058" Then kod = "j"
            If Mid(aa, konum1, 10) = "qw1kr85349" Then kod = "k"
            If Mid(aa, konum1, 10) = "awf745a368" Then kod = "l"
            If Mid(aa, konum1, 10) = "555wertgaA" Then kod = "m"
            If Mid(aa, konum1, 10) = "4719ujhtyV" Then kod = "n"
            If Mid(aa, konum1, 10) = "3017AkSmps" Then kod = "o"
            If Mid(aa, konum1, 10) = "887uUhYjIk" Then kod = "ö"
            If Mid(aa, konum1, 10) = "SKlsmCo8A4" Then kod = "p"
            If Mid(aa, konum1, 10) = "SLL8A7lk53" Then kod = "r"
            If Mid(aa, konum1, 10) = "qwe4d2as68" Then kod = "s"
            If Mid(aa, konum1, 10) = "qwertys54r" Then kod = "ş"
            If Mid(aa, konum1, 10) = "okju1l578a" Then kod = "t"
            If Mid(aa, konum1, 10) = "9754ls5a20" Then kod = "u"
            If Mid(aa, konum1, 10) = "sa965sas5a" Then kod = "ü"
            If Mid(aa, konum1, 10) = "g2fg8f2t36" Then kod = "v"
            If Mid(aa, konum1, 10) = "v2b4v7c53f" Then kod = "y"
            If Mid(aa, konum1, 10) = "12213238wq" Then kod = "z"
            If Mid(aa, konum1, 10) = "9128s42aAm" Then kod = "x"
            If Mid(aa, konum1, 10) = "ea3wolAwj8" Then kod = "w"
            If Mid(aa, konum1, 10) = "q3qw964Ika" Then kod = "q"
            If Mid(aa, konum1, 10) = "3102lKOl61" Then kod = "1"
            If Mid(aa, konum1, 10) = "Bj2Y90AAAn" Then kod = "2"
            If Mid(aa, konum1, 10) = "875UIkalAk" Then kod = "3"
            If Mid(aa, konum1, 10) = "987U58A6sj" Then kod = "4"
            If Mid(aa, konum1, 10) = "333331uJa8" Then kod = "5"
            If Mid(aa, konum1, 10) = "a1a0e1UUUH" Then kod = "6"
            If Mid(aa, konum1, 10) = "1478AhAyCh" Then kod = "7"
            If Mid(aa, konum1, 10) = "2587HHUCKA" Then kod = "8"
            If Mid(aa, konum1, 10) = "POSLA6sAlk" Then kod = "9"
            If Mid(aa, konum1, 10) = "1uklamAns8" Then kod = "0"
            If Mid(aa, konum1, 10) = "eevVeet478" Then kod = "/"
            ' kod is not cleared between blocks. A block that matches no token therefore appends
            ' the same character as the previous block, or whatever kod held before this method
            ' ran.
            koda = koda + kod
        Next konum1
        ' The decoded first section is shown as the expiry text, and it is parsed back from this
        ' box further down.
        lisansbitis.Text = koda

        Dim konum2 As Integer
        kodb = ""
        ' Starts at 101 to continue straight after the first section. The blocks run from 101 to
        ' 241 in steps of 10, fifteen in all, with the last one covering characters 241–250.
        For konum2 = 101 To 250 Step 10
            If Mid(aa, konum2, 10) = "145A5WcA92" Then kod = "A"
            If Mid(aa, konum2, 10) = "975AS2H4p7" Then kod = "B"
            If Mid(aa, konum2, 10) = "149IE75fgQ" Then kod = "C"
            If Mid(aa, konum2, 10) = "97643faA32" Then kod = "Ç"
            If Mid(aa, konum2, 10) = "864FSA2s3a" Then kod = "D"
            If Mid(aa, konum2, 10) = "asd4Aas862" Then kod = "E"
            If Mid(aa, konum2, 10) = "ASF12A6s86" Then kod = "F"
            If Mid(aa, konum2, 10) = "760OFf5AW4" Then kod = "G"
            If Mid(aa, konum2, 10) = "FSS85S2A1s" Then kod = "Ğ"
            If Mid(aa, konum2, 10) = "HuHka5227a" Then kod = "H"
            If Mid(aa, konum2, 10) = "PNG475Ascs" Then kod = "I"
            If Mid(aa, konum2, 10) = "OKkLmN7A52" Then kod = "İ"
            If Mid(aa, konum2, 10) = "00A10AeRww" Then kod = "J"
            If Mid(aa, konum2, 10) = "45AebA32Qr" Then kod = "K"
            If Mid(aa, konum2, 10) = "asoop45A6a" Then kod = "L"
            If Mid(aa, konum2, 10) = "651GoGgy62" Then kod = "M"
            If Mid(aa, konum2, 10) = "ygyYh8gyy2" Then kod = "N"
            If Mid(aa, konum2, 10) = "HNKigj755j" Then kod = "O"
            If Mid(aa, konum2, 10) = "754yqtk4LK" Then kod = "Ö"
            If Mid(aa, konum2, 10) = "erwqq75WQw" Then kod = "P"
            If Mid(aa, konum2, 10) = "Aa28w8Sw2W" Then kod = "R"
            If Mid(aa, konum2, 10) = "e8Ee52rA6e" Then kod = "S"
            If Mid(aa, konum2, 10) = "efa5eaA2e5" Then kod = "Ş"
            If Mid(aa, konum2, 10) = "e634E1E5e1" Then kod = "T"
            If Mid(aa, konum2, 10) = "185wq2fD5d" Then kod = "U"
            If Mid(aa, konum2, 10) = "1435A8RRwf" Then kod = "Ü"
            If Mid(aa, konum2, 10) = "895YThY5Us" Then kod = "V"
            If Mid(aa, konum2, 10) = "ABC2B5G3eA" Then kod = "Y"
            If Mid(aa, konum2, 10) = "92578yuAmn" Then kod = "Z"
            If Mid(aa, konum2, 10) = "wmanEE4E4a" Then kod = "X"
            If Mid(aa, konum2, 10) = "A2sS2fa2GG" Then kod = "W"
            If Mid(aa, konum2, 10) = "19jhlaOO97" Then kod = "Q"
            If Mid(aa, konum2, 10) = "8544A4A5As" Then kod = " "
            If Mid(aa, konum2, 10) = "uTlA547As8" Then kod = "a"
            If Mid(aa, konum2, 10) = "udA55lİ6ha" Then kod = "b"
            If Mid(aa, konum2, 10) = "76lK5gyih1" Then kod = "c"
            If Mid(aa, konum2, 10) = "e8KJ6b85OI" Then kod = "ç"
            If Mid(aa, konum2, 10) = "wsxzdrHU92" Then kod = "d"
            If Mid(aa, konum2, 10) = "JUs85LK2n7" Then kod = "e"
            If Mid(aa, konum2, 10) = "886uUyY4uY" Then kod = "f"
            If Mid(aa, konum2, 10) = "rtg489jbDf" Then kod = "g"
            If Mid(aa, konum2, 10) = "ertasFFSE2" Then kod = "ğ"
            If Mid(aa, konum2, 10) = "H78wq2qw5L" Then kod = "h"
            If Mid(aa, konum2, 10) = "78524AWSKI" Then kod = "ı"
            If Mid(aa, konum2, 10) = "87596uuuuU" Then kod = "i"
            If Mid(aa, konum2, 10) = "11101Al058" Then kod = "j"
            If Mid(aa, konum2, 10) = "qw1kr85349" Then kod = "k"
            If Mid(aa, konum2, 10) = "awf745a368" Then kod = "l"
            If Mid(aa, konum2, 10) = "555wertgaA" Then kod = "m"
            If Mid(aa, konum2, 10) = "4719ujhtyV" Then kod = "n"
            If Mid(aa, konum2, 10) = "3017AkSmps" Then kod = "o"
            If Mid(aa, konum2, 10) = "887uUhYjIk" Then kod = "ö"
            If Mid(aa, konum2, 10) = "SKlsmCo8A4" Then kod = "p"
            If Mid(aa, konum2, 10) = "SLL8A7lk53" Then kod = "r"
            If Mid(aa, konum2, 10) = "qwe4d2as68" Then kod = "s"
            If Mid(aa, konum2, 10) = "qwertys54r" Then kod = "ş"
            If Mid(aa, konum2, 10) = "okju1l578a" Then kod = "t"
            If Mid(aa, konum2, 10) = "9754ls5a20" Then kod = "u"
            If Mid(aa, konum2, 10) = "sa965sas5a" Then kod = "ü"
            If Mid(aa, konum2, 10) = "g2fg8f2t36" Then kod = "v"
            If Mid(aa, konum2, 10) = "v2b4v7c53f" Then kod = "y"
            If Mid(aa, konum2, 10) = "12213238wq" Then kod = "z"
            If Mid(aa, konum2, 10) = "9128s42aAm" Then kod = "x"
            If Mid(aa, konum2, 10) = "ea3wolAwj8" Then kod = "w"
            If Mid(aa, konum2, 10) = "q3qw964Ika" Then kod = "q"
            If Mid(aa, konum2, 10) = "3102lKOl61" Then kod = "1"
            If Mid(aa, konum2, 10) = "Bj2Y90AAAn" Then kod = "2"
            If Mid(aa, konum2, 10) = "875UIkalAk" Then kod = "3"
            If Mid(aa, konum2, 10) = "987U58A6sj" Then kod = "4"
            If Mid(aa, konum2, 10) = "333331uJa8" Then kod = "5"
            If Mid(aa, konum2, 10) = "a1a0e1UUUH" Then kod = "6"
            If Mid(aa, konum2, 10) = "1478AhAyCh" Then kod = "7"
            If Mid(aa, konum2, 10) = "2587HHUCKA" Then kod = "8"
            If Mid(aa, konum2, 10) = "POSLA6sAlk" Then kod = "9"
            If Mid(aa, konum2, 10) = "1uklamAns8" Then kod = "0"
            If Mid(aa, konum2, 10) = "eevVeet478" Then kod = "/"
            ' Same rule as the first section: an unmatched block repeats the last decoded
            ' character.
            kodb = kodb + kod
        Next konum2
        ' The second section is shown as the licence type, and it is also reused in the owner/type
        ' label below.
        lisansturu.Text = kodb

        Dim konum3 As Integer
        kodf = ""
        ' The upper bound is the text length, so this section has no fixed size. For example, a
        ' 271-character file gives blocks at 251, 261 and 271. The last of these is one character
        ' long, matches nothing, and repeats the previous character.
        For konum3 = 251 To Len(aa) Step 10
            If Mid(aa, konum3, 10) = "145A5WcA92" Then kod = "A"
            If Mid(aa, konum3, 10) = "975AS2H4p7" Then kod = "B"
            If Mid(aa, konum3, 10) = "149IE75fgQ" Then kod = "C"
            If Mid(aa, konum3, 10) = "97643faA32" Then kod = "Ç"
            If Mid(aa, konum3, 10) = "864FSA2s3a" Then kod = "D"
            If Mid(aa, konum3, 10) = "asd4Aas862" Then kod = "E"
            If Mid(aa, konum3, 10) = "ASF12A6s86" Then kod = "F"
            If Mid(aa, konum3, 10) = "760OFf5AW4" Then kod = "G"
            If Mid(aa, konum3, 10) = "FSS85S2A1s" Then kod = "Ğ"
            If Mid(aa, konum3, 10) = "HuHka5227a" Then kod = "H"
            If Mid(aa, konum3, 10) = "PNG475Ascs" Then kod = "I"
            If Mid(aa, konum3, 10) = "OKkLmN7A52" Then kod = "İ"
            If Mid(aa, konum3, 10) = "00A10AeRww" Then kod = "J"
            If Mid(aa, konum3, 10) = "45AebA32Qr" Then kod = "K"
            If Mid(aa, konum3, 10) = "asoop45A6a" Then kod = "L"
            If Mid(aa, konum3, 10) = "651GoGgy62" Then kod = "M"
            If Mid(aa, konum3, 10) = "ygyYh8gyy2" Then kod = "N"
            If Mid(aa, konum3, 10) = "HNKigj755j" Then kod = "O"
            If Mid(aa, konum3, 10) = "754yqtk4LK" Then kod = "Ö"
            If Mid(aa, konum3, 10) = "erwqq75WQw" Then kod = "P"
            If Mid(aa, konum3, 10) = "Aa28w8Sw2W" Then kod = "R"
            If Mid(aa, konum3, 10) = "e8Ee52rA6e" Then kod = "S"
            If Mid(aa, konum3, 10) = "efa5eaA2e5" Then kod = "Ş"
            If Mid(aa, konum3, 10) = "e634E1E5e1" Then kod = "T"
            If Mid(aa, konum3, 10) = "185wq2fD5d" Then kod = "U"
            If Mid(aa, konum3, 10) = "1435A8RRwf" Then kod = "Ü"
            If Mid(aa, konum3, 10) = "895YThY5Us" Then kod = "V"
            If Mid(aa, konum3, 10) = "ABC2B5G3eA" Then kod = "Y"
            If Mid(aa, konum3, 10) = "92578yuAmn" Then kod = "Z"
            If Mid(aa, konum3, 10) = "wmanEE4E4a" Then kod = "X"
            If Mid(aa, konum3, 10) = "A2sS2fa2GG" Then kod = "W"
            If Mid(aa, konum3, 10) = "19jhlaOO97" Then kod = "Q"
            If Mid(aa, konum3, 10) = "8544A4A5As" Then kod = " "
            If Mid(aa, konum3, 10) = "uTlA547As8" Then kod = "a"
            If Mid(aa, konum3, 10) = "udA55lİ6ha" Then kod = "b"
            If Mid(aa, konum3, 10) = "76lK5gyih1" Then kod = "c"
            If Mid(aa, konum3, 10) = "e8KJ6b85OI" Then kod = "ç"
            If Mid(aa, konum3, 10) = "wsxzdrHU92" Then kod = "d"
            If Mid(aa, konum3, 10) = "JUs85LK2n7" Then kod = "e"
            If Mid(aa, konum3, 10) = "886uUyY4uY" Then kod = "f"
            If Mid(aa, konum3, 10) = "rtg489jbDf" Then kod = "g"
            If Mid(aa, konum3, 10) = "ertasFFSE2" Then kod = "ğ"
            If Mid(aa, konum3, 10) = "H78wq2qw5L" Then kod = "h"
            If Mid(aa, konum3, 10) = "78524AWSKI" Then kod = "ı"
            If Mid(aa, konum3, 10) = "87596uuuuU" Then kod = "i"
            If Mid(aa, konum3, 10) = "11101Al058" Then kod = "j"
            If Mid(aa, konum3, 10) = "qw1kr85349" Then kod = "k"
            If Mid(aa, konum3, 10) = "awf745a368" Then kod = "l"
            If Mid(aa, konum3, 10) = "555wertgaA" Then kod = "m"
            If Mid(aa, konum3, 10) = "4719ujhtyV" Then kod = "n"
            If Mid(aa, konum3, 10) = "3017AkSmps" Then kod = "o"
            If Mid(aa, konum3, 10) = "887uUhYjIk" Then kod = "ö"
            If Mid(aa, konum3, 10) = "SKlsmCo8A4" Then kod = "p"
            If Mid(aa, konum3, 10) = "SLL8A7lk53" Then kod = "r"
            If Mid(aa, konum3, 10) = "qwe4d2as68" Then kod = "s"
            If Mid(aa, konum3, 10) = "qwertys54r" Then kod = "ş"
            If Mid(aa, konum3, 10) = "okju1l578a" Then kod = "t"
            If Mid(aa, konum3, 10) = "9754ls5a20" Then kod = "u"
            If Mid(aa, konum3, 10) = "sa965sas5a" Then kod = "ü"
            If Mid(aa, konum3, 10) = "g2fg8f2t36" Then kod = "v"
            If Mid(aa, konum3, 10) = "v2b4v7c53f" Then kod = "y"
            If Mid(aa, konum3, 10) = "12213238wq" Then kod = "z"
            If Mid(aa, konum3, 10) = "9128s42aAm" Then kod = "x"
            If Mid(aa, konum3, 10) = "ea3wolAwj8" Then kod = "w"
            If Mid(aa, konum3, 10) = "q3qw964Ika" Then kod = "q"
            If Mid(aa, konum3, 10) = "3102lKOl61" Then kod = "1"
            If Mid(aa, konum3, 10) = "Bj2Y90AAAn" Then kod = "2"
            If Mid(aa, konum3, 10) = "875UIkalAk" Then kod = "3"
            If Mid(aa, konum3, 10) = "987U58A6sj" Then kod = "4"
            If Mid(aa, konum3, 10) = "333331uJa8" Then kod = "5"
            If Mid(aa, konum3, 10) = "a1a0e1UUUH" Then kod = "6"
            If Mid(aa, konum3, 10) = "1478AhAyCh" Then kod = "7"
            If Mid(aa, konum3, 10) = "2587HHUCKA" Then kod = "8"
            If Mid(aa, konum3, 10) = "POSLA6sAlk" Then kod = "9"
            If Mid(aa, konum3, 10) = "1uklamAns8" Then kod = "0"
            If Mid(aa, konum3, 10) = "eevVeet478" Then kod = "/"
            kodf = kodf + kod
        Next konum3
        ' The third section is shown as the owner name. It is used in the messages and labels
        ' below.
        lisanssahibi.Text = kodf

        ' The reader is closed once all three sections have been decoded from aa, since the file
        ' itself is no longer needed.
        baglanti.Close()

        Dim tarih12e As DateTime
        ' The date is taken from the text box rather than from koda, but after the assignment
        ' above the two hold the same text.
        tarih1 = lisansbitis.Text

        ' CDate parses with the current culture, so the same date text can be read differently on
        ' machines with different regional settings. Text that is not a valid date makes CDate
        ' throw before any label changes or the copy to resources is made.
        tarih12e = CDate(tarih1)
        ' DateDiff counts whole days from now to the expiry date, which is taken as midnight. For
        ' example, an expiry of tomorrow at 00:00 checked at noon today is half a day away and
        ' gives 0.
        gun = DateDiff(DateInterval.Day, Date.Now, tarih12e)
        ' Zero or less counts as expired. This also covers a licence whose expiry date is today,
        ' because its midnight has already passed.
        If gun <= 0 Then
            lisanssuresi.Text = "!!LICENCE NOT FOUND!!"
            MsgBox("Your licence has expired! Use 'Contact Form' for new licence", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Expired Licence")
            ' lisanspatlamadurumu is a form-level flag. It is set to True only in this branch, and
            ' this method never sets it back to False.
            lisanspatlamadurumu = True
            Label38.Text = "Owner: " & lisanssahibi.Text & " Licence Type: " & lisansturu.Text
            Label39.Text = lisanssuresi.Text
        Else
            ' gun holds the whole number of days left, for example 30, which is shown as "30
            ' day(s)".
            lisanssuresi.Text = gun & " day(s)"
            MsgBox("Licence operation is successful!!, Dear " & lisanssahibi.Text & ". Now, i'm ready to serve you for a " & lisanssuresi.Text & " day(s). Please restart me.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thanks!!")
            Label38.Text = "Owner: " & lisanssahibi.Text & " Licence Type: " & lisansturu.Text
            Label39.Text = lisanssuresi.Text & " days left."
        End If

        Dim dosyaYolu As String
        Dim writer As StreamWriter

        ' Both branches build the same folder under the start-up path. The debugger branch also
        ' passes it through Path.GetFullPath, which normalizes the path.
        If System.Diagnostics.Debugger.IsAttached Then
            dosyaYolu = Path.GetFullPath(Application.StartupPath() & "\resources\")
        Else
            dosyaYolu = Application.StartupPath() & "\resources\"
        End If

        ' This StreamWriter constructor replaces any existing rubiksway.txt. It throws if the
        ' resources folder does not exist under the start-up path.
        writer = New StreamWriter(dosyaYolu & "rubiksway.txt")
        ' The raw licence text is written back unchanged, and WriteLine adds a line break after
        ' it. The copy is made even when the licence was found to be expired.
        writer.WriteLine(aa)
        writer.Close()

        ' The form closes right after the copy is saved, which matches the message asking the user
        ' to restart.
        Me.Close()
    End Sub
End Class
