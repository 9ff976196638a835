Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.Text
Imports System.Net.NetworkInformation
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level state shared by the license block of Form1_Load. aa holds the single line read
    ''' from the license file. kod holds the character decoded from the current ten-character block.
    ''' koda, kodb and kodf collect the three decoded fields. tarih1 keeps the decoded expiry text
    ''' before it is turned into a Date.
    ''' </summary>
    Dim aa, kod, koda, kodb, kodf, tarih1 As String
    ''' <summary>
    ''' Created, sent and disposed entirely inside Form1_Load. It is a field only so the Finally
    ''' block can reach the instance built before the Try.
    ''' </summary>
    Dim mail As MailMessage

    ''' <summary>
    ''' Runs once when the form loads. It fills every data table, decodes the license file into
    ''' expiry date, license type and owner, and shows either the remaining days or an expired
    ''' message. When a network is available, it then emails a login notice. Each step depends on
    ''' the one before it: the labels written by the license code are read again by the email body.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Each adapter fills its own typed table in a separate dataset. These fills run before the
        ' license check, so the tables are loaded whether or not the license has expired.
        Me.Ftable120TableAdapter.Fill(Me._ftable3_120DataSet15.ftable120)
        Me.Ftable60TableAdapter.Fill(Me._ftable3_120DataSet14.ftable60)
        Me.Ftable40TableAdapter.Fill(Me._ftable3_120DataSet13.ftable40)
        Me.Ftable30TableAdapter.Fill(Me._ftable3_120DataSet12.ftable30)
        Me.Ftable24TableAdapter.Fill(Me._ftable3_120DataSet11.ftable24)
        Me.Ftable20TableAdapter.Fill(Me._ftable3_120DataSet10.ftable20)
        Me.Ftable15TableAdapter.Fill(Me._ftable3_120DataSet9.ftable15)
        Me.Ftable12TableAdapter.Fill(Me._ftable3_120DataSet8.ftable12)
        Me.Ftable10TableAdapter.Fill(Me._ftable3_120DataSet7.ftable10)
        Me.Ftable9TableAdapter.Fill(Me._ftable3_120DataSet6.ftable9)
        Me.Ftable8TableAdapter.Fill(Me._ftable3_120DataSet5.ftable8)
        Me.Ftable7TableAdapter.Fill(Me._ftable3_120DataSet4.ftable7)
        Me.Ftable6TableAdapter.Fill(Me._ftable3_120DataSet3.ftable6)
        Me.Ftable5TableAdapter.Fill(Me._ftable3_120DataSet2.ftable5)
        Me.Ftable4TableAdapter.Fill(Me._ftable3_120DataSet1.ftable4)
        Me.Ftable3TableAdapter.Fill(Me._ftable3_120DataSet.ftable3)
        Me.TtableTableAdapter.Fill(Me.TtableDataSet.ttable)
        Me.Ftable2TableAdapter.Fill(Me.Ftable2DataSet.ftable2)
        ' The last of the table fills. Nothing below touches these datasets, so the order of the
        ' fills among themselves does not affect the license or email steps.
        Me.Ftable1TableAdapter.Fill(Me.Ftable1DataSet.ftable1)

        '-------------------------lisans işlemleri-----------------------------

        Dim A2 As Integer
        ' Folder that holds the license file. Both branches point at the Resources folder under
        ' the startup path. The debugger branch only passes it through Path.GetFullPath, which
        ' turns it into a normalized absolute path.
        Dim kaynakyolu As String
        ' Debugger.IsAttached is true only while a debugger is attached to the process. This is
        ' the only thing that chooses between the two path forms.
        If Debugger.IsAttached Then
            kaynakyolu = Path.GetFullPath(Application.StartupPath & "\Resources")
        Else
            kaynakyolu = Application.StartupPath & "\Resources"
        End If
        ' Opened here and closed only after the expiry check. If any step in between throws, for
        ' example the date conversion, the Close is never reached.
        Dim lisansveri As StreamReader
        lisansveri = New StreamReader(kaynakyolu & "\rubiksway.txt")
        ' Only the first line is read, so the whole license must sit on one line. Characters 1–100
        ' hold the expiry date, 101–250 the license type, and 251 to the end the owner.
        aa = lisansveri.ReadLine
        Dim A3 As Integer

        ' Cleared before decoding so the expiry text starts empty on every load.
        koda = ""
        ' Walks characters 1–100 in steps of ten, giving block starts 1, 11, …, 91. That is ten
        ' blocks and so ten decoded characters. Each block is compared with 76 fixed tokens: 32
        ' uppercase letters, a space, 32 lowercase letters, ten digits and a slash. The Ifs are
        ' separate rather than ElseIf, so all 76 comparisons run for every block, and if more than
        ' one matched, the last would win.
        For balla As Integer = 1 To 100 Step 10
            ' Mid is 1-based. Mid(aa, balla, 10) takes up to ten characters starting at position
            ' balla. Near the end of a short line it returns fewer characters, or an empty string,
            ' and then no token can match.
            If Mid(aa, balla, 10) = "145A5WcA92" Then
                kod = "A"
            End If
            If Mid(aa, balla, 10) = "975AS2H4p7" Then
                kod = "B"
            End If
            If Mid(aa, balla, 10) = "149IE75fgQ" Then
                kod = "C"
            End If
            If Mid(aa, balla, 10) = "97643faA32" Then
                kod = "Ç"
            End If
            If Mid(aa, balla, 10) = "864FSA2s3a" Then
                kod = "D"
            End If
            If Mid(aa, balla, 10) = "asd4Aas862" Then
                kod = "E"
            End If
            If Mid(aa, balla, 10) = "ASF12A6s86" Then
                kod = "F"
            End If
            If Mid(aa, balla, 10) = "760OFf5AW4" Then
                kod = "G"
            End If
            If Mid(aa, balla, 10) = "FSS85S2A1s" Then
                kod = "Ğ"
            End If
            If Mid(aa, balla, 10) = "HuHka5227a" Then
                kod = "H"
            End If
            If Mid(aa, balla, 10) = "PNG475Ascs" Then
                kod = "I"
            End If
            If Mid(aa, balla, 10) = "OKkLmN7A52" Then
                kod = "İ"
            End If
            If Mid(aa, balla, 10) = "00A10AeRww" Then
                kod = "J"
            End If
            If Mid(aa, balla, 10) = "45AebA32Qr" Then
                kod = "K"
            End If
            If Mid(aa, balla, 10) = "asoop45A6a" Then
                kod = "L"
            End If
            If Mid(aa, balla, 10) = "651GoGgy62" Then
                kod = "M"
            End If
            If Mid(aa, balla, 10) = "ygyYh8gyy2" Then
                kod = "N"
            End If
            If Mid(aa, balla, 10) = "HNKigj755j" Then
                kod = "O"
            End If
            If Mid(aa, balla, 10) = "754yqtk4LK" Then
                kod = "Ö"
            End If
            If Mid(aa, balla, 10) = "erwqq75WQw" Then
                kod = "P"
            End If
            If Mid(aa, balla, 10) = "Aa28w8Sw2W" Then
                kod = "R"
            End If
            If Mid(aa, balla, 10) = "e8Ee52rA6e" Then
                kod = "S"
            End If
            If Mid(aa, balla, 10) = "efa5eaA2e5" Then
                kod = "Ş"
            End If
            If Mid(aa, balla, 10) = "e634E1E5e1" Then
                kod = "T"
            End If
            If Mid(aa, balla, 10) = "185wq2fD5d" Then
                kod = "U"
            End If
            If Mid(aa, balla, 10) = "1435A8RRwf" Then
                kod = "Ü"
            End If
            If Mid(aa, balla, 10) = "895YThY5Us" Then
                kod = "V"
            End If
            If Mid(aa, balla, 10) = "ABC2B5G3eA" Then
                kod = "Y"
            End If
            If Mid(aa, balla, 10) = "92578yuAmn" Then
                kod = "Z"
            End If
            If Mid(aa, balla, 10) = "wmanEE4E4a" Then
                kod = "X"
            End If
            If Mid(aa, balla, 10) = "A2sS2fa2GG" Then
                kod = "W"
            End If
            If Mid(aa, balla, 10) = "19jhlaOO97" Then
                kod = "Q"
            End If
            If Mid(aa, balla, 10) = "8544A4A5As" Then
                ' The only token that decodes to a space. This lets the owner and type fields hold
                ' several words.
                kod = " "
            End If
            If Mid(aa, balla, 10) = "uTlA547As8" Then
                kod = "a"
            End If
            If Mid(aa, balla, 10) = "udA55lİ6ha" Then
                kod = "b"
            End If
            If Mid(aa, balla, 10) = "76lK5gyih1" Then
                kod = "c"
            End If
            If Mid(aa, balla, 10) = "e8KJ6b85OI" Then
                kod = "ç"
            End If
            If Mid(aa, balla, 10) = "wsxzdrHU92" Then
                kod = "d"
            End If
            If Mid(aa, balla, 10) = "JUs85LK2n7" Then
                kod = "e"
            End If
            If Mid(aa, balla, 10) = "886uUyY4uY" Then
                kod = "f"
            End If
            If Mid(aa, balla, 10) = "rtg489jbDf" Then
                kod = "g"
            End If
            If Mid(aa, balla, 10) = "ertasFFSE2" Then
                kod = "ğ"
            End If
            If Mid(aa, balla, 10) = "H78wq2qw5L" Then
                kod = "h"
            End If
            If Mid(aa, balla, 10) = "78524AWSKI" Then
                kod = "ı"
            End If
            If Mid(aa, balla, 10) = "87596uuuuU" Then
                kod = "i"
            End If
            If Mid(aa, balla, 10) = "11101Al058" Then
                kod = "j"
            End If
            If Mid(aa, balla, 10) = "qw1kr85349" Then
                kod = "k"
            End If
            If Mid(aa, balla, 10) = "awf745a368" Then
                kod = "l"
            End If
            If Mid(aa, balla, 10) = "555wertgaA" Then
                kod = "m"
            End If
            If Mid(aa, balla, 10) = "4719ujhtyV" Then
                kod = "n"
            End If
            If Mid(aa, balla, 10) = "3017AkSmps" Then
                kod = "o"
            End If
            If Mid(aa, balla, 10) = "887uUhYjIk" Then
                kod = "ö"
            End If
            If Mid(aa, balla, 10) = "SKlsmCo8A4" Then
                kod = "p"
            End If
            If Mid(aa, balla, 10) = "SLL8A7lk53" Then
                kod = "r"
            End If
            If Mid(aa, balla, 10) = "qwe4d2as68" Then
                kod = "s"
            End If
            If Mid(aa, balla, 10) = "qwertys54r" Then
                kod = "ş"
            End If
            If Mid(aa, balla, 10) = "okju1l578a" Then
                kod = "t"
            End If
            If Mid(aa, balla, 10) = "9754ls5a20" Then
                kod = "u"
            End If
            If Mid(aa, balla, 10) = "sa965sas5a" Then
                kod = "ü"
            End If
            If Mid(aa, balla, 10) = "g2fg8f2t36" Then
                kod = "v"
            End If
            If Mid(aa, balla, 10) = "v2b4v7c53f" Then
                kod = "y"
            End If
            If Mid(aa, balla, 10) = "12213238wq" Then
                kod = "z"
            End If
            If Mid(aa, balla, 10) = "9128s42aAm" Then
                kod = "x"
            End If
            If Mid(aa, balla, 10) = "ea3wolAwj8" Then
                kod = "w"
            End If
            If Mid(aa, balla, 10) = "q3qw964Ika" Then
                kod = "q"
            End If
            If Mid(aa, balla, 10) = "3102lKOl61" Then
                kod = "1"
            End If
            If Mid(aa, balla, 10) = "Bj2Y90AAAn" Then
                kod = "2"
            End If
            If Mid(aa, balla, 10) = "875UIkalAk" Then
                kod = "3"
            End If
            If Mid(aa, balla, 10) = "987U58A6sj" Then
                kod = "4"
            End If
            If Mid(aa, balla, 10) = "333331uJa8" Then
                kod = "5"
            End If
            If Mid(aa, balla, 10) = "a1a0e1UUUH" Then
                kod = "6"
            End If
            If Mid(aa, balla, 10) = "1478AhAyCh" Then
                kod = "7"
            End If
            If Mid(aa, balla, 10) = "2587HHUCKA" Then
                kod = "8"
            End If
            If Mid(aa, balla, 10) = "POSLA6sAlk" Then
                kod = "9"
            End If
            If Mid(aa, balla, 10) = "1uklamAns8" Then
                kod = "0"
            End If
            If Mid(aa, balla, 10) = "eevVeet478" Then
                ' The slash token lets the first field carry a date with separators. This text is
                ' later converted to a Date.
                kod = "/"
            End If
            ' kod is not reset between blocks. A block that matches no token appends the previous
            ' block's character again. If the very first block matches nothing, kod is still
            ' Nothing, and & treats that as an empty string.
            koda = koda & kod
        Next
        lisansbitis.Text = koda
        ' Cleared so the type field is built only from its own blocks.
        kodb = ""
        ' Block starts 101, 111, …, 241. The next start, 251, is past the upper bound of 250, so
        ' this gives 15 blocks and a license type of 15 characters. It uses the same token table
        ' and the same carry-over rule as the first loop.
        For balla As Integer = 101 To 250 Step 10
            If Mid(aa, balla, 10) = "145A5WcA92" Then
                kod = "A"
            End If
            If Mid(aa, balla, 10) = "975AS2H4p7" Then
                kod = "B"
            End If
            If Mid(aa, balla, 10) = "149IE75fgQ" Then
                kod = "C"
            End If
            If Mid(aa, balla, 10) = "97643faA32" Then
                kod = "Ç"
            End If
            If Mid(aa, balla, 10) = "864FSA2s3a" Then
                kod = "D"
            End If
            If Mid(aa, balla, 10) = "asd4Aas862" Then
                kod = "E"
            End If
            If Mid(aa, balla, 10) = "ASF12A6s86" Then
                kod = "F"
            End If
            If Mid(aa, balla, 10) = "760OFf5AW4" Then
                kod = "G"
            End If
            If Mid(aa, balla, 10) = "FSS85S2A1s" Then
                kod = "Ğ"
            End If
            If Mid(aa, balla, 10) = "HuHka5227a" Then
                kod = "H"
            End If
            If Mid(aa, balla, 10) = "PNG475Ascs" Then
                kod = "I"
            End If
            If Mid(aa, balla, 10) = "OKkLmN7A52" Then
                kod = "İ"
            End If
            If Mid(aa, balla, 10) = "00A10AeRww" Then
                kod = "J"
            End If
            If Mid(aa, balla, 10) = "45AebA32Qr" Then
                kod = "K"
            End If
            If Mid(aa, balla, 10) = "asoop45A6a" Then
                kod = "L"
            End If
            If Mid(aa, balla, 10) = "651GoGgy62" Then
                kod = "M"
            End If
            If Mid(aa, balla, 10) = "ygyYh8gyy2" Then
                kod = "N"
            End If
            If Mid(aa, balla, 10) = "HNKigj755j" Then
                kod = "O"
            End If
            If Mid(aa, balla, 10) = "754yqtk4LK" Then
                kod = "Ö"
            End If
            If Mid(aa, balla, 10) = "erwqq75WQw" Then
                kod = "P"
            End If
            If Mid(aa, balla, 10) = "Aa28w8Sw2W" Then
                kod = "R"
            End If
            If Mid(aa, balla, 10) = "e8Ee52rA6e" Then
                kod = "S"
            End If
            If Mid(aa, balla, 10) = "efa5eaA2e5" Then
                kod = "Ş"
            End If
            If Mid(aa, balla, 10) = "e634E1E5e1" Then
                kod = "T"
            End If
            If Mid(aa, balla, 10) = "185wq2fD5d" Then
                kod = "U"
            End If
            If Mid(aa, balla, 10) = "1435A8RRwf" Then
                kod = "Ü"
            End If
            If Mid(aa, balla, 10) = "895YThY5Us" Then
                kod = "V"
            End If
            If Mid(aa, balla, 10) = "ABC2B5G3eA" Then
                kod = "Y"
            End If
            If Mid(aa, balla, 10) = "92578yuAmn" Then
                kod = "Z"
            End If
            If Mid(aa, balla, 10) = "wmanEE4E4a" Then
                kod = "X"
            End If
            If Mid(aa, balla, 10) = "A2sS2fa2GG" Then
                kod = "W"
            End If
            If Mid(aa, balla, 10) = "19jhlaOO97" Then
                kod = "Q"
            End If
            If Mid(aa, balla, 10) = "8544A4A5As" Then
                kod = " "
            End If
            If Mid(aa, balla, 10) = "uTlA547As8" Then
                kod = "a"
            End If
            If Mid(aa, balla, 10) = "udA55lİ6ha" Then
                kod = "b"
            End If
            If Mid(aa, balla, 10) = "76lK5gyih1" Then
                kod = "c"
            End If
            If Mid(aa, balla, 10) = "e8KJ6b85OI" Then
                kod = "ç"
            End If
            If Mid(aa, balla, 10) = "wsxzdrHU92" Then
                kod = "d"
            End If
            If Mid(aa, balla, 10) = "JUs85LK2n7" Then
                kod = "e"
            End If
            If Mid(aa, balla, 10) = "886uUyY4uY" Then
                kod = "f"
            End If
            If Mid(aa, balla, 10) = "rtg489jbDf" Then
                kod = "g"
            End If
            If Mid(aa, balla, 10) = "ertasFFSE2" Then
                kod = "ğ"
            End If
            If Mid(aa, balla, 10) = "H78wq2qw5L" Then
                kod = "h"
            End If
            If Mid(aa, balla, 10) = "78524AWSKI" Then
                kod = "ı"
            End If
            If Mid(aa, balla, 10) = "87596uuuuU" Then
                kod = "i"
            End If
            If Mid(aa, balla, 10) = "11101Al058" Then
                kod = "j"
            End If
            If Mid(aa, balla, 10) = "qw1kr85349" Then
                kod = "k"
            End If
            If Mid(aa, balla, 10) = "awf745a368" Then
                kod = "l"
            End If
            If Mid(aa, balla, 10) = "555wertgaA" Then
                kod = "m"
            End If
            If Mid(aa, balla, 10) = "4719ujhtyV" Then
                kod = "n"
            End If
            If Mid(aa, balla, 10) = "3017AkSmps" Then
                kod = "o"
            End If
            If Mid(aa, balla, 10) = "887uUhYjIk" Then
                kod = "ö"
            End If
            If Mid(aa, balla, 10) = "SKlsmCo8A4" Then
                kod = "p"
            End If
            If Mid(aa, balla, 10) = "SLL8A7lk53" Then
                kod = "r"
            End If
            If Mid(aa, balla, 10) = "qwe4d2as68" Then
                kod = "s"
            End If
            If Mid(aa, balla, 10) = "qwertys54r" Then
                kod = "ş"
            End If
            If Mid(aa, balla, 10) = "okju1l578a" Then
                kod = "t"
            End If
            If Mid(aa, balla, 10) = "9754ls5a20" Then
                kod = "u"
            End If
            If Mid(aa, balla, 10) = "sa965sas5a" Then
                kod = "ü"
            End If
            If Mid(aa, balla, 10) = "g2fg8f2t36" Then
                kod = "v"
            End If
            If Mid(aa, balla, 10) = "v2b4v7c53f" Then
                kod = "y"
            End If
            If Mid(aa, balla, 10) = "12213238wq" Then
                kod = "z"
            End If
            If Mid(aa, balla, 10) = "9128s42aAm" Then
                kod = "x"
            End If
            If Mid(aa, balla, 10) = "ea3wolAwj8" Then
                kod = "w"
            End If
            If Mid(aa, balla, 10) = "q3qw964Ika" Then
                kod = "q"
            End If
            If Mid(aa, balla, 10) = "3102lKOl61" Then
                kod = "1"
            End If
            If Mid(aa, balla, 10) = "Bj2Y90AAAn" Then
                kod = "2"
            End If
            If Mid(aa, balla, 10) = "875UIkalAk" Then
                kod = "3"
            End If
            If Mid(aa, balla, 10) = "987U58A6sj" Then
                kod = "4"
            End If
            If Mid(aa, balla, 10) = "333331uJa8" Then
                kod = "5"
            End If
            If Mid(aa, balla, 10) = "a1a0e1UUUH" Then
                kod = "6"
            End If
            If Mid(aa, balla, 10) = "1478AhAyCh" Then
                kod = "7"
            End If
            If Mid(aa, balla, 10) = "2587HHUCKA" Then
                kod = "8"
            End If
            If Mid(aa, balla, 10) = "POSLA6sAlk" Then
                kod = "9"
            End If
            If Mid(aa, balla, 10) = "1uklamAns8" Then
                kod = "0"
            End If
            If Mid(aa, balla, 10) = "eevVeet478" Then
                kod = "/"
            End If
            ' Same accumulation as for the expiry text. An unmatched block repeats the last
            ' decoded character, which may be one left over from the expiry loop.
            kodb = kodb & kod
        Next

        ' The decoded type is shown directly and is also reused in Label38 and the email body.
        lisansturu.Text = kodb
        ' Cleared so the owner field is built only from blocks from position 251 on.
        kodf = ""
        ' The owner field runs to the end of the line, so its length depends on the file. If
        ' Len(aa) is under 251 the loop does not run and kodf stays empty. Example: with Len(aa) =
        ' 285, the starts are 251, 261, 271 and 281. The last block has only five characters,
        ' matches no token, and repeats the character before it.
        For A3 = 251 To Len(aa) Step 10
            If Mid(aa, A3, 10) = "145A5WcA92" Then
                kod = "A"
            End If
            If Mid(aa, A3, 10) = "975AS2H4p7" Then
                kod = "B"
            End If
            If Mid(aa, A3, 10) = "149IE75fgQ" Then
                kod = "C"
            End If
            If Mid(aa, A3, 10) = "97643faA32" Then
                kod = "Ç"
            End If
            If Mid(aa, A3, 10) = "864FSA2s3a" Then
                kod = "D"
            End If
            If Mid(aa, A3, 10) = "asd4Aas862" Then
                kod = "E"
            End If
            If Mid(aa, A3, 10) = "ASF12A6s86" Then
                kod = "F"
            End If
            If Mid(aa, A3, 10) = "760OFf5AW4" Then
                kod = "G"
            End If
            If Mid(aa, A3, 10) = "FSS85S2A1s" Then
                kod = "Ğ"
            End If
            If Mid(aa, A3, 10) = "HuHka5227a" Then
                kod = "H"
            End If
            If Mid(aa, A3, 10) = "PNG475Ascs" Then
                kod = "I"
            End If
            If Mid(aa, A3, 10) = "OKkLmN7A52" Then
                kod = "İ"
            End If
            If Mid(aa, A3, 10) = "00A10AeRww" Then
                kod = "J"
            End If
            If Mid(aa, A3, 10) = "45AebA32Qr" Then
                kod = "K"
            End If
            If Mid(aa, A3, 10) = "asoop45A6a" Then
                kod = "L"
            End If
            If Mid(aa, A3, 10) = "651GoGgy62" Then
                kod = "M"
            End If
            If Mid(aa, A3, 10) = "ygyYh8gyy2" Then
                kod = "N"
            End If
            If Mid(aa, A3, 10) = "HNKigj755j" Then
                kod = "O"
            End If
            If Mid(aa, A3, 10) = "754yqtk4LK" Then
                kod = "Ö"
            End If
            If Mid(aa, A3, 10) = "erwqq75WQw" Then
                kod = "P"
            End If
            If Mid(aa, A3, 10) = "Aa28w8Sw2W" Then
                kod = "R"
            End If
            If Mid(aa, A3, 10) = "e8Ee52rA6e" Then
                kod = "S"
            End If
            If Mid(aa, A3, 10) = "efa5eaA2e5" Then
                kod = "Ş"
            End If
            If Mid(aa, A3, 10) = "e634E1E5e1" Then
                kod = "T"
            End If
            If Mid(aa, A3, 10) = "185wq2fD5d" Then
                kod = "U"
            End If
            If Mid(aa, A3, 10) = "1435A8RRwf" Then
                kod = "Ü"
            End If
            If Mid(aa, A3, 10) = "895YThY5Us" Then
                kod = "V"
            End If
            If Mid(aa, A3, 10) = "ABC2B5G3eA" Then
                kod = "Y"
            End If
            If Mid(aa, A3, 10) = "92578yuAmn" Then
                kod = "Z"
            End If
            If Mid(aa, A3, 10) = "wmanEE4E4a" Then
                kod = "X"
            End If
            If Mid(aa, A3, 10) = "A2sS2fa2GG" Then
                kod = "W"
            End If
            If Mid(aa, A3, 10) = "19jhlaOO97" Then
                kod = "Q"
            End If
            If Mid(aa, A3, 10) = "8544A4A5As" Then
                kod = " "
            End If
            If Mid(aa, A3, 10) = "uTlA547As8" Then
                kod = "a"
            End If
            If Mid(aa, A3, 10) = "udA55lİ6ha" Then
                kod = "b"
            End If
            If Mid(aa, A3, 10) = "76lK5gyih1" Then
                kod = "c"
            End If
            If Mid(aa, A3, 10) = "e8KJ6b85OI" Then
                kod = "ç"
            End If
            If Mid(aa, A3, 10) = "wsxzdrHU92" Then
                kod = "d"
            End If
            If Mid(aa, A3, 10) = "JUs85LK2n7" Then
                kod = "e"
            End If
            If Mid(aa, A3, 10) = "886uUyY4uY" Then
                kod = "f"
            End If
            If Mid(aa, A3, 10) = "rtg489jbDf" Then
                kod = "g"
            End If
            If Mid(aa, A3, 10) = "ertasFFSE2" Then
                kod = "ğ"
            End If
            If Mid(aa, A3, 10) = "H78wq2qw5L" Then
                kod = "h"
            End If
            If Mid(aa, A3, 10) = "78524AWSKI" Then
                kod = "ı"
            End If
            If Mid(aa, A3, 10) = "87596uuuuU" Then
                kod = "i"
            End If
            If Mid(aa, A3, 10) = "11101Al058" Then
                kod = "j"
            End If
            If Mid(aa, A3, 10) = "qw1kr85349" Then
                kod = "k"
            End If
            If Mid(aa, A3, 10) = "awf745a368" Then
                kod = "l"
            End If
            If Mid(aa, A3, 10) = "555wertgaA" Then
                kod = "m"
            End If
            If Mid(aa, A3, 10) = "4719ujhtyV" Then
                kod = "n"
            End If
            If Mid(aa, A3, 10) = "3017AkSmps" Then
                kod = "o"
            End If
            If Mid(aa, A3, 10) = "887uUhYjIk" Then
                kod = "ö"
            End If
            If Mid(aa, A3, 10) = "SKlsmCo8A4" Then
                kod = "p"
            End If
            If Mid(aa, A3, 10) = "SLL8A7lk53" Then
                kod = "r"
            End If
            If Mid(aa, A3, 10) = "qwe4d2as68" Then
                kod = "s"
            End If
            If Mid(aa, A3, 10) = "qwertys54r" Then
                kod = "ş"
            End If
            If Mid(aa, A3, 10) = "okju1l578a" Then
                kod = "t"
            End If
            If Mid(aa, A3, 10) = "9754ls5a20" Then
                kod = "u"
            End If
            If Mid(aa, A3, 10) = "sa965sas5a" Then
                kod = "ü"
            End If
            If Mid(aa, A3, 10) = "g2fg8f2t36" Then
                kod = "v"
            End If
            If Mid(aa, A3, 10) = "v2b4v7c53f" Then
                kod = "y"
            End If
            If Mid(aa, A3, 10) = "12213238wq" Then
                kod = "z"
            End If
            If Mid(aa, A3, 10) = "9128s42aAm" Then
                kod = "x"
            End If
            If Mid(aa, A3, 10) = "ea3wolAwj8" Then
                kod = "w"
            End If
            If Mid(aa, A3, 10) = "q3qw964Ika" Then
                kod = "q"
            End If
            If Mid(aa, A3, 10) = "3102lKOl61" Then
                kod = "1"
            End If
            If Mid(aa, A3, 10) = "Bj2Y90AAAn" Then
                kod = "2"
            End If
            If Mid(aa, A3, 10) = "875UIkalAk" Then
                kod = "3"
            End If
            If Mid(aa, A3, 10) = "987U58A6sj" Then
                kod = "4"
            End If
            If Mid(aa, A3, 10) = "333331uJa8" Then
                kod = "5"
            End If
            If Mid(aa, A3, 10) = "a1a0e1UUUH" Then
                kod = "6"
            End If
            If Mid(aa, A3, 10) = "1478AhAyCh" Then
                kod = "7"
            End If
            If Mid(aa, A3, 10) = "2587HHUCKA" Then
                kod = "8"
            End If
            If Mid(aa, A3, 10) = "POSLA6sAlk" Then
                kod = "9"
            End If
            If Mid(aa, A3, 10) = "1uklamAns8" Then
                kod = "0"
            End If
            If Mid(aa, A3, 10) = "eevVeet478" Then
                kod = "/"
            End If
            kodf = kodf & kod
        Next
        ' The owner text shown here feeds both Label38 and the email body.
        lisanssahibi.Text = kodf

        ' The expiry check works from the label text rather than from koda directly.
        Dim tarih As Date
        tarih1 = lisansbitis.Text
        ' Implicit String-to-Date conversion using the current culture's date format. A string
        ' that cannot be read as a date throws here. Because Load has no handler around this step,
        ' the rest of Form1_Load is skipped.
        tarih = tarih1
        ' Whole days from now until the expiry date, with any fractional day dropped. Example: an
        ' expiry 3.5 days ahead gives 3. An expiry later than now but less than one day away gives
        ' 0.
        A2 = DateDiff(DateInterval.Day, DateTime.Now, tarih)
        ' Zero counts as expired together with negative values. A license therefore reads as
        ' expired once less than a full day remains.
        If A2 <= 0 Then
            lisanssuresi.Text = "!!LICENCE NOT FOUND!!"
            MsgBox("your licence has expired! Use 'Contact Form' for new licence", MsgBoxStyle.Information, "Expired Licence")
            ' Set only on this branch. The valid branch never sets it back, so whatever it held
            ' before stays.
            lisanspatlamadurumu = True
            ' Both branches build the same owner and type line. Only the remaining-time label
            ' differs between them.
            Label38.Text = "Owner: " + lisanssahibi.Text + " Licence Type: " + lisansturu.Text
            Label39.Text = lisanssuresi.Text
        Else
            lisanssuresi.Text = A2 & " day(s)"


            Label38.Text = "Owner: " + lisanssahibi.Text + " Licence Type: " + lisansturu.Text
            Label39.Text = lisanssuresi.Text + " days left."
        End If

        '---------------------------------------------------------------
        lisansveri.Close()

        '-------------EMAIL GONDERME ISLEMLERI BURADA-------------------------


        If My.Computer.Network.IsAvailable = True Then

            ' Email is attempted only when My.Computer.Network.IsAvailable reports a connection.
            ' Without one, the load ends after the license check.
            Dim SmtpServer As New SmtpClient()
            ' Fixed sender credentials. The same account is used as sender and recipient below.
            SmtpServer.Credentials = New  _
               Net.NetworkCredential("notify@mailhost.example", "YOUR_SMTP_PASSWORD")
            ' Port 587 with EnableSsl set to True makes SmtpClient upgrade the connection with
            ' STARTTLS before it authenticates.
            SmtpServer.Port = 587
            SmtpServer.Host = "smtp.gmail.com"
            SmtpServer.EnableSsl = True
            ' Created before the Try so the Finally block can always dispose it, including when
            ' the IP lookup or the send fails.
            mail = New MailMessage()

            ' Every exception inside is caught by the empty Catch and ignored. A failed lookup or
            ' send therefore never reaches the user, and the form still opens.
            Try
                mail.From = New MailAddress("notify@mailhost.example", "Dorsavo", System.Text.Encoding.UTF8)
                mail.To.Add("notify@mailhost.example")
                mail.Subject = "Log In Dorsavo"
                Using wClient = New WebClient()
                    ' A synchronous web request returning the machine's public IP as text. It runs
                    ' on the UI thread during Load, so the form waits until the request completes
                    ' or fails.
                    Dim Ip = wClient.DownloadString("http://www.whatsmyip.us/showipsimple.php")
                    ' The body reuses Label38 and surumbilgisi, so it must be built after the
                    ' license labels are set. Now is concatenated as text, in the current
                    ' culture's date format.
                    mail.Body = " Logged in IP: " + Ip + ", Licence Owner: " + Label38.Text + ", Date: " + Now + " , Version: " + surumbilgisi.Text
                    ' OnFailure asks the mail server to send a delivery report only when delivery
                    ' fails.
                    mail.DeliveryNotificationOptions = DeliveryNotificationOptions.OnFailure
                    mail.To.Add("notify@mailhost.example")

                    ' Blocking send. Any SMTP or authentication error lands in the empty Catch.
                    SmtpServer.Send(mail)
                End Using


            Catch ex As Exception


            Finally
                ' Runs whether or not the send succeeded and releases both the message and the
                ' SMTP connection. Neither object is used again after this point.
                mail.Dispose()
                SmtpServer.Dispose()
            End Try

        End If

    End Sub


End Class
