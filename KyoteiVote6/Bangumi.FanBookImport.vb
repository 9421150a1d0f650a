' Downloads a period data archive named by ComboBox1 from a remote server into a "Vote6\fan"
' folder on the program's drive, unpacks it through the native Unlha routine, and turns each
' fixed-width text line into a numbered record of a random-access "Book.txt" file. The click
' handler runs every step in order: download, extract, parse, write, delete the temporary files,
' then refill MainTop.ComboBox14 from the folder. The FanB structure is the record layout, and
' Len(Fan) sets the record size. One On Error handler covers the whole sequence, so any failure
' stops the remaining steps and reports the error.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Checksums

Partial Public Class Bangumi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets a window handle, a command line, a console buffer and that buffer's length. The integer
    ''' it returns is not checked; whether extraction worked is judged later by whether the text
    ''' file exists.
    ''' </summary>
    Private Declare Function Unlha Lib "unlha32.dll" (ByVal hWindows As IntPtr, ByVal CmdLine As String, ByVal Console As String, ByVal size As Integer) As Integer

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Fan As FanB
        Dim Drv As String
        Dim Stadium As String
        ' Any error from here on jumps to ErrHandler, so a failed download, extraction or file
        ' open stops the later steps.
        On Error GoTo ErrHandler
        ' Each array gets indexes 0 to 6, but only 1 to 6 are filled below, one slot per course.
        ' The arrays must be sized before any element is assigned.
        ReDim Fan.Course(6)
        ReDim Fan.CourseF(6)
        ReDim Fan.CourseT(6)
        ReDim Fan.CourseR(6)
        ReDim Fan.Course1(6)
        ReDim Fan.Course2(6)
        ReDim Fan.Course3(6)
        ReDim Fan.Course4(6)
        ReDim Fan.Course5(6)
        ReDim Fan.Course6(6)
        ReDim Fan.CourseFr(6)
        ReDim Fan.CourseL0(6)
        ReDim Fan.CourseL1(6)
        ReDim Fan.CourseK0(6)
        ReDim Fan.CourseK1(6)
        ReDim Fan.CourseS0(6)
        ReDim Fan.CourseS1(6)
        ReDim Fan.CourseS2(6)

        Label4.Visible = False

        ' Takes the drive part of the startup path, so a start from "D:\Apps\KyoteiVote6" keeps
        ' all data under "D:\Vote6\fan\".
        Drv = Strings.Left(Application.StartupPath, 2)

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ' The maximum is only a starting value; the read loop raises it whenever the bar fills.
        ProgressBar1.Maximum = 1000

        ProgressBar1.Value = 0
        ProgressBar1.Value = 3

        'フォルダーの存在チェック
        If Directory.Exists(Drv & "\Vote6\fan\") = True Then
        Else
            Directory.CreateDirectory(Drv & "\Vote6\fan\")
        End If

        Dim FNo As Int16
        Dim FCntRec As Integer

        Dim URL As String
        Dim FileName As String
        URL = "http://www.boatrace.jp/static_extra/pc_static/download/data/kibetsu/" & Trim(ComboBox1.Text)
        ' The archive is saved under the same trimmed name it has on the server.
        FileName = Drv & "\Vote6\fan\" & Trim(ComboBox1.Text)

        '進行状況20120621
        ProgressBar1.Value = 6
        Dim request As HttpWebRequest = CType(HttpWebRequest.Create(URL), HttpWebRequest)
        Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
        Dim input As Stream = response.GetResponseStream()
        ' FileMode.Create overwrites any earlier download of the same name.
        Dim output As IO.FileStream = New IO.FileStream(FileName, IO.FileMode.Create, IO.FileAccess.Write)
        Dim rNext As Integer
        ProgressBar1.Value = 10
        ' Copies the response one byte at a time; ReadByte returns -1 only at the end of the
        ' stream.
        Do
            rNext = input.ReadByte
            If rNext = -1 Then Exit Do
            output.WriteByte(Convert.ToByte(rNext))
        Loop
        ProgressBar1.Value = 13
        output.Close()
        input.Close()

        '###1.6.2.6 2017/06/20 lhaをtxtに解凍
        Dim Console32 As String = New String(" ", 256)
        ' 解凍
        Dim lzhup As String
        ' The command names the saved archive and then the fan folder as the place to put the
        ' extracted files.
        lzhup = "e -n -jc " & Drv & "\Vote6\fan\" & Trim(ComboBox1.Text) & " " & Drv & "\Vote6\fan\"
        ' Console32 is a 256-character buffer, and its length is passed as the last argument.
        Call Unlha(Me.Handle, lzhup, Console32, 256)

        ' The URL, the download path and this name all use the trimmed combo text.
        Dim aYomi As String = Replace(Trim(ComboBox1.Text), ".lzh", "")

        'テキストファイルの存在チェック
        If File.Exists(Drv & "\Vote6\fan\" & aYomi & ".txt") = True Then

            ' FreeFile supplies a file number that no other open file is using.
            FNo = FreeFile()

            '実体　ボートレース選手フォルダーに格納
            FileName = Drv & "\Vote6\fan\" & aYomi & "Book.txt"
            ' In random mode every record is Len(Fan) bytes, so FilePut can place a record by its
            ' number alone.
            FileOpen(FNo, FileName, OpenMode.Random, , , Len(Fan))

            Dim srFileName As New System.IO.StreamReader(Drv & "\Vote6\fan\" & aYomi & ".txt", System.Text.Encoding.Default)
            Dim Yomi As String

            ' Reads until Peek finds no more characters, so a trailing line without a newline is
            ' still processed.
            Do Until srFileName.Peek < 0

                ProgressBar1.Value = ProgressBar1.Value + 1
                If ProgressBar1.Value < ProgressBar1.Maximum Then
                Else
                    ' Once the bar reaches its maximum, the maximum is pushed 40 above the value.
                    ' With 1000 lines the value climbs to 1000, the maximum becomes 1040, and
                    ' later increments never exceed it.
                    ProgressBar1.Maximum = ProgressBar1.Value + 40
                End If

                '読み込み
                Yomi = srFileName.ReadLine

                'レコード番号の指定
                If Val(Mid(Yomi, 1, 4)) = 0 Then
                Else
                    ' Val of the first four columns is the record number. A line starting "0123"
                    ' goes to record 123, while a line whose first columns are blank or not a
                    ' number gives 0 and is skipped.
                    FCntRec = Val(Mid(Yomi, 1, 4))
                    'データ設定

                    Fan.Number = Mid(Yomi, 1, 4)
                    ' Mid positions count from 1. Each field starts where the previous one ends,
                    ' apart from column 12, which lies between the two name fields and is never
                    ' read.
                    Fan.Namekg = Mid(Yomi, 5, 7)
                    Fan.Namekn = Mid(Yomi, 13, 15)
                    Fan.Hometown = Mid(Yomi, 28, 2)
                    Fan.sClass = Mid(Yomi, 30, 2)
                    Fan.Nengj = Mid(Yomi, 32, 1)
                    Fan.Birthdate = Mid(Yomi, 33, 6)
                    Fan.Sex = Mid(Yomi, 39, 1)
                    Fan.Age = Mid(Yomi, 40, 2)
                    Fan.Sincho = Mid(Yomi, 42, 3)
                    Fan.Weight = Mid(Yomi, 45, 2)
                    Fan.Ketueki = Mid(Yomi, 47, 2)
                    Fan.Shoritu = Mid(Yomi, 49, 4)
                    Fan.FkuShouritu = Mid(Yomi, 53, 4)
                    Fan.Place1 = Mid(Yomi, 57, 3)
                    Fan.Place2 = Mid(Yomi, 60, 3)
                    Fan.Entry = Mid(Yomi, 63, 3)
                    Fan.YouShutu = Mid(Yomi, 66, 2)
                    Fan.YouShou = Mid(Yomi, 68, 2)
                    Fan.AverageST = Mid(Yomi, 70, 3)
                    ' Each course takes a 13-column block (3+4+3+3 columns), so course 1 starts at
                    ' 73, course 2 at 86, and course 6 at 138.
                    Fan.Course(1) = Mid(Yomi, 73, 3)
                    Fan.CourseF(1) = Mid(Yomi, 76, 4)
                    Fan.CourseT(1) = Mid(Yomi, 80, 3)
                    Fan.CourseR(1) = Mid(Yomi, 83, 3)
                    Fan.Course(2) = Mid(Yomi, 86, 3)
                    Fan.CourseF(2) = Mid(Yomi, 89, 4)
                    Fan.CourseT(2) = Mid(Yomi, 93, 3)
                    Fan.CourseR(2) = Mid(Yomi, 96, 3)
                    Fan.Course(3) = Mid(Yomi, 99, 3)
                    Fan.CourseF(3) = Mid(Yomi, 102, 4)
                    Fan.CourseT(3) = Mid(Yomi, 106, 3)
                    Fan.CourseR(3) = Mid(Yomi, 109, 3)
                    Fan.Course(4) = Mid(Yomi, 112, 3)
                    Fan.CourseF(4) = Mid(Yomi, 115, 4)
                    Fan.CourseT(4) = Mid(Yomi, 119, 3)
                    Fan.CourseR(4) = Mid(Yomi, 122, 3)
                    Fan.Course(5) = Mid(Yomi, 125, 3)
                    Fan.CourseF(5) = Mid(Yomi, 128, 4)
                    Fan.CourseT(5) = Mid(Yomi, 132, 3)
                    Fan.CourseR(5) = Mid(Yomi, 135, 3)
                    Fan.Course(6) = Mid(Yomi, 138, 3)
                    Fan.CourseF(6) = Mid(Yomi, 141, 4)
                    Fan.CourseT(6) = Mid(Yomi, 145, 3)
                    Fan.CourseR(6) = Mid(Yomi, 148, 3)
                    Fan.ZenkiQuT = Mid(Yomi, 151, 2)
                    Fan.ZenkiQu2 = Mid(Yomi, 153, 2)
                    Fan.ZenkiQu3 = Mid(Yomi, 155, 2)
                    Fan.ZenNoRyoku = Mid(Yomi, 157, 4)
                    Fan.KouNoRyoku = Mid(Yomi, 161, 4)

                    Fan.Nen = Mid(Yomi, 165, 4)
                    Fan.Ki = Mid(Yomi, 169, 1)
                    Fan.KikanFrom = Mid(Yomi, 170, 8)
                    Fan.KikanTo = Mid(Yomi, 178, 8)
                    Fan.Yoseki = Mid(Yomi, 186, 3)

                    ' From column 189 each course takes 34 columns: six 3-column values and then
                    ' eight 2-column values. Course 2 therefore starts at 223 and course 6 at 359.
                    Fan.Course1(1) = Mid(Yomi, 189, 3)
                    Fan.Course2(1) = Mid(Yomi, 192, 3)
                    Fan.Course3(1) = Mid(Yomi, 195, 3)
                    Fan.Course4(1) = Mid(Yomi, 198, 3)
                    Fan.Course5(1) = Mid(Yomi, 201, 3)
                    Fan.Course6(1) = Mid(Yomi, 204, 3)

                    Fan.CourseFr(1) = Mid(Yomi, 207, 2)
                    Fan.CourseL0(1) = Mid(Yomi, 209, 2)
                    Fan.CourseL1(1) = Mid(Yomi, 211, 2)
                    Fan.CourseK0(1) = Mid(Yomi, 213, 2)
                    Fan.CourseK1(1) = Mid(Yomi, 215, 2)
                    Fan.CourseS0(1) = Mid(Yomi, 217, 2)
                    Fan.CourseS1(1) = Mid(Yomi, 219, 2)
                    Fan.CourseS2(1) = Mid(Yomi, 221, 2)

                    Fan.Course1(2) = Mid(Yomi, 223, 3)
                    Fan.Course2(2) = Mid(Yomi, 226, 3)
                    Fan.Course3(2) = Mid(Yomi, 229, 3)
                    Fan.Course4(2) = Mid(Yomi, 232, 3)
                    Fan.Course5(2) = Mid(Yomi, 235, 3)
                    Fan.Course6(2) = Mid(Yomi, 238, 3)

                    Fan.CourseFr(2) = Mid(Yomi, 241, 2)
                    Fan.CourseL0(2) = Mid(Yomi, 243, 2)
                    Fan.CourseL1(2) = Mid(Yomi, 245, 2)
                    Fan.CourseK0(2) = Mid(Yomi, 247, 2)
                    Fan.CourseK1(2) = Mid(Yomi, 249, 2)
                    Fan.CourseS0(2) = Mid(Yomi, 251, 2)
                    Fan.CourseS1(2) = Mid(Yomi, 253, 2)
                    Fan.CourseS2(2) = Mid(Yomi, 255, 2)

                    Fan.Course1(3) = Mid(Yomi, 257, 3)
                    Fan.Course2(3) = Mid(Yomi, 260, 3)
                    Fan.Course3(3) = Mid(Yomi, 263, 3)
                    Fan.Course4(3) = Mid(Yomi, 266, 3)
                    Fan.Course5(3) = Mid(Yomi, 269, 3)
                    Fan.Course6(3) = Mid(Yomi, 272, 3)

                    Fan.CourseFr(3) = Mid(Yomi, 275, 2)
                    Fan.CourseL0(3) = Mid(Yomi, 277, 2)
                    Fan.CourseL1(3) = Mid(Yomi, 279, 2)
                    Fan.CourseK0(3) = Mid(Yomi, 281, 2)
                    Fan.CourseK1(3) = Mid(Yomi, 283, 2)
                    Fan.CourseS0(3) = Mid(Yomi, 285, 2)
                    Fan.CourseS1(3) = Mid(Yomi, 287, 2)
                    Fan.CourseS2(3) = Mid(Yomi, 289, 2)

                    Fan.Course1(4) = Mid(Yomi, 291, 3)
                    Fan.Course2(4) = Mid(Yomi, 294, 3)
                    Fan.Course3(4) = Mid(Yomi, 297, 3)
                    Fan.Course4(4) = Mid(Yomi, 300, 3)
                    Fan.Course5(4) = Mid(Yomi, 303, 3)
                    Fan.Course6(4) = Mid(Yomi, 306, 3)

                    Fan.CourseFr(4) = Mid(Yomi, 309, 2)
                    Fan.CourseL0(4) = Mid(Yomi, 311, 2)
                    Fan.CourseL1(4) = Mid(Yomi, 313, 2)
                    Fan.CourseK0(4) = Mid(Yomi, 315, 2)
                    Fan.CourseK1(4) = Mid(Yomi, 317, 2)
                    Fan.CourseS0(4) = Mid(Yomi, 319, 2)
                    Fan.CourseS1(4) = Mid(Yomi, 321, 2)
                    Fan.CourseS2(4) = Mid(Yomi, 323, 2)

                    Fan.Course1(5) = Mid(Yomi, 325, 3)
                    Fan.Course2(5) = Mid(Yomi, 328, 3)
                    Fan.Course3(5) = Mid(Yomi, 331, 3)
                    Fan.Course4(5) = Mid(Yomi, 334, 3)
                    Fan.Course5(5) = Mid(Yomi, 337, 3)
                    Fan.Course6(5) = Mid(Yomi, 340, 3)

                    Fan.CourseFr(5) = Mid(Yomi, 343, 2)
                    Fan.CourseL0(5) = Mid(Yomi, 345, 2)
                    Fan.CourseL1(5) = Mid(Yomi, 347, 2)
                    Fan.CourseK0(5) = Mid(Yomi, 349, 2)
                    Fan.CourseK1(5) = Mid(Yomi, 351, 2)
                    Fan.CourseS0(5) = Mid(Yomi, 353, 2)
                    Fan.CourseS1(5) = Mid(Yomi, 355, 2)
                    Fan.CourseS2(5) = Mid(Yomi, 357, 2)

                    Fan.Course1(6) = Mid(Yomi, 359, 3)
                    Fan.Course2(6) = Mid(Yomi, 362, 3)
                    Fan.Course3(6) = Mid(Yomi, 365, 3)
                    Fan.Course4(6) = Mid(Yomi, 368, 3)
                    Fan.Course5(6) = Mid(Yomi, 371, 3)
                    Fan.Course6(6) = Mid(Yomi, 374, 3)

                    Fan.CourseFr(6) = Mid(Yomi, 377, 2)
                    Fan.CourseL0(6) = Mid(Yomi, 379, 2)
                    Fan.CourseL1(6) = Mid(Yomi, 381, 2)
                    Fan.CourseK0(6) = Mid(Yomi, 383, 2)
                    Fan.CourseK1(6) = Mid(Yomi, 385, 2)
                    Fan.CourseS0(6) = Mid(Yomi, 387, 2)
                    Fan.CourseS1(6) = Mid(Yomi, 389, 2)
                    Fan.CourseS2(6) = Mid(Yomi, 391, 2)

                    ' These four 2-column fields follow the end of course 6, which is column 392.
                    Fan.NoCourseL0 = Mid(Yomi, 393, 2)
                    Fan.NoCourseL1 = Mid(Yomi, 395, 2)
                    Fan.NoCourseK0 = Mid(Yomi, 397, 2)
                    Fan.NoCourseK1 = Mid(Yomi, 399, 2)

                    ' Writes the whole structure at record FCntRec. Every field is assigned again
                    ' for each line, and Mid returns a shorter or empty string on a short line, so
                    ' no value carries over from the previous line.
                    FilePut(FNo, Fan, FCntRec)

                End If
            Loop

            srFileName.Close()
            ' Closes the random-access file only after the reader is closed and every record is
            ' written.
            FileClose(FNo)
        Else
        End If
        'file.txt存在チェック
        If File.Exists(Drv & "\Vote6\fan\" & aYomi & ".txt") = True Then
            ' Deletes the extracted text once it is parsed, so a later run never re-reads a
            ' leftover copy.
            File.Delete(Drv & "\Vote6\fan\" & aYomi & ".txt")
        Else
        End If

        'Lzh解凍ファイルの存在チェック
        If File.Exists(Drv & "\Vote6\fan\" & aYomi & ".lzh") = True Then
            ' The archive path is rebuilt from aYomi plus ".lzh".
            File.Delete(Drv & "\Vote6\fan\" & aYomi & ".lzh")
        Else
        End If

        ProgressBar1.Visible = False
        Label4.Visible = True

        Dim StartName As String

        StartName = ""
        ' The list is cleared and rebuilt from whatever files are now in the folder.
        MainTop.ComboBox14.Items.Clear()

        For Each aFileName As String In System.IO.Directory.GetFiles(Drv & "\Vote6\fan\")
            ' The file's own name without the "Book.txt" suffix, so only the period name is listed.
            StartName = Path.GetFileName(aFileName)
            StartName = Replace(StartName, "Book.txt", "")

            ' The current text is set only when it is blank, so the first file listed becomes the
            ' selection and any existing choice is kept.
            MainTop.ComboBox14.Items.Add(Trim(StartName))
            If Trim(MainTop.ComboBox14.Text) = "" Then
                MainTop.ComboBox14.Text = Trim(StartName)
            Else
            End If
        Next
        ' Without this exit, a successful run would fall through into the error handler and show
        ' an empty message box.
        Exit Sub
ErrHandler:
        ' Label4 stays hidden on failure, so it is only shown after a complete run.
        ProgressBar1.Visible = False
        MsgBox(Err.Description)
    End Sub

End Class
