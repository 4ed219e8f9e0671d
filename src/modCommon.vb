''' <summary>
''' Loads and saves the program's course, play and companion data as Shift_JIS comma-separated text
''' files in a GolfScore folder under Program Files, and keeps all of it in shared module-level
''' arrays and counters that other code reads and edits. FileRead fills ccData, ppData and dData and
''' their counts, and creates any missing file holding just "0". FileWright rewrites all three files
''' from the same arrays and counts, then clears the save flag and the save controls on frmMain.
''' ReadSettei and WriteSettei do the same for a small settings file, and the settings file carries
''' a leading format number. Because saving rewrites each file from memory, the matching read must
''' run first.
''' </summary>
Module modCommon
    Public Dai As String = "ゴルフやろうよ！G･CHEX"
    Public c_id As Integer
    Public p_id As Integer
    Public dohanct As Integer
    Private dohanFile As String
    Public clubct As Short
    Private clubFile As String
    Public playct As Short
    Private playFile As String
    Public cData(21, 14) As String
    Public ccData(500, 9, 5) As String
    Public pData(27, 6) As String
    Public ppData(1000, 27, 6) As String
    ''' <summary>
    ''' dData is indexed as (companion row from 1, column 1 to 8).
    ''' </summary>
    Public dData(1000, 8) As String
    Public crrentrow As Integer
    Public save As Boolean
    Public playData As New Collection
    Public clubData As New Collection
    Public csMei As String
    Public doMei As String
    Public key As String
    Public setFile As String
    Public setct As Integer
    Public jun As Integer
    Public CsGekiSco As Integer
    Public CsGekiScoChk As Boolean
    Public pkOp As Integer
    Public sakujo1 As Integer
    Public kazu As Integer
    Public imclub(30) As String
    Public imrate(30) As String
    Public imcourse(30) As String
    Public imtee(30) As String
    Public imgreen(30) As String
    Public imyard(30) As String
    Public imyardd(30, 8) As String
    Public impar(30) As String
    Public imparr(30, 8) As String
    Public imhc(30) As String
    Public imhcc(30, 8) As String

    ''' <summary>
    ''' This is the settings format number. ReadSettei moves older files up to it, and WriteSettei
    ''' writes it back through setct.
    ''' </summary>
    Public SETEICT As Integer = 2

    ''' <summary>
    ''' Reads the three data files one after another, and each file starts with a count line. A
    ''' missing file is created with the text "0", and its count is set to zero.
    ''' </summary>
    Public Sub FileRead()
        ' This local c_id hides the module-level c_id, so the counting below leaves the shared
        ' value unchanged.
        Dim c_id As Integer
        Dim fn As Integer
        Dim i As Integer
        Dim j As Integer
        Dim wID As String
        Dim s As String
        Dim splitstrs() As String
        Dim fileReader As System.IO.StreamReader
        Dim sdelim() As Char
        Dim sdelim2() As Char
        Dim sdelim4() As Char
        '1　文字の文字コードを定数として定義
        Const CrLf = vbCrLf
        Dim myDocumentDir As String = _
      System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.ProgramFiles)
        '最後に\がないときは付ける
        If myDocumentDir.EndsWith("\") = False Then
            myDocumentDir = myDocumentDir & "\"
        End If

        'ファイル名を取得
        clubFile = myDocumentDir & "GolfScore\" & "ClubData.txt"
        If System.IO.File.Exists(clubFile) Then
            '区切り文字（文字コード44はコンマ）
            sdelim = {Chr(44)}
            'Shift JISで読み込む
            fileReader = New System.IO.StreamReader(clubFile, System.Text.Encoding.GetEncoding("shift_JIS"))
            'データの端まで繰り返す
            clubct = Val(fileReader.ReadLine())

            ' The count line has already been read. From here on, each pass reads exactly five
            ' lines as one course record, and it keeps going until the end of the file whatever
            ' the count says.
            Do While fileReader.Peek() >= 0

                c_id = c_id + 1

                For j = 0 To 4
                    '一行読み込む
                    wID = fileReader.ReadLine()
                    'カンマ区切りを取得
                    splitstrs = wID.Split(sdelim)
                    For fn = 1 To 9
                        ' Field 0 of each line is skipped, so each line needs at least ten
                        ' comma-separated fields, or the index raises an exception.
                        ccData(c_id, fn, j) = splitstrs(fn)
                    Next
                Next
                If (ccData(c_id, 1, 2) = "") And (ccData(c_id, 1, 3) = "") Then
                    c_id = c_id - 1
                    clubct = clubct - 1
                End If
            Loop
            '閉じる
            fileReader.Close()

        Else

            System.Windows.Forms.MessageBox.Show(
                  "ゴルフ場のデータファイルがありませんので作成します。")
            ' Only this branch creates the GolfScore folder. The play and companion branches can
            ' still write, because the folder exists once the club file is present or has just
            ' been created.
            System.IO.Directory.CreateDirectory(
                      myDocumentDir & "GolfScore")
            Dim fileWriter As New System.IO.StreamWriter(
                      clubFile, False,
                      System.Text.Encoding.GetEncoding("Shift_JIS"))
            'StreamWriterを閉じる
            fileWriter.WriteLine("0")
            fileWriter.Close()
            clubct = 0
        End If

        playFile = myDocumentDir & "GolfScore\" & "PlayData.txt"
        If System.IO.File.Exists(playFile) Then
            '区切り文字（文字コード44はコンマ）
            sdelim2 = {Chr(44)}
            'Shift JISで読み込む
            fileReader = New System.IO.StreamReader(playFile, System.Text.Encoding.GetEncoding("shift_JIS"))
            'データの端まで繰り返す
            playct = Val(fileReader.ReadLine())

            i = 1
            ' With a zero count the records are not read at all. Otherwise records start at index
            ' 1, and each one takes six lines that each need at least 28 fields.
            If playct = 0 Then
            Else
                Do While fileReader.Peek() >= 0

                    For j = 1 To 6
                        '一行読み込む
                        wID = fileReader.ReadLine()
                        'カンマ区切りを取得
                        splitstrs = wID.Split(sdelim2)
                        For fn = 1 To 27
                            ppData(i, fn, j) = splitstrs(fn)
                        Next
                    Next
                    i = i + 1
                Loop
            End If
            '閉じる
            fileReader.Close()

        Else
            System.Windows.Forms.MessageBox.Show(
                  "プレイデータファイルがありませんので作成します。")
            Dim fileWriter As New System.IO.StreamWriter(
                      playFile, False,
                      System.Text.Encoding.GetEncoding("Shift_JIS"))
            'StreamWriterを閉じる
            fileWriter.WriteLine("0")
            fileWriter.Close()
            playct = 0
        End If

        dohanFile = myDocumentDir & "GolfScore\" & "DohanData.txt"
        If System.IO.File.Exists(dohanFile) Then
            '区切り文字（文字コード44はコンマ）
            sdelim4 = {Chr(44)}
            'Shift JISで読み込む
            fileReader = New System.IO.StreamReader(dohanFile, System.Text.Encoding.GetEncoding("shift_JIS"))
            'データの端まで繰り返す
            dohanct = Val(fileReader.ReadLine())

            i = 0
            ' Rows start at 1 and take one line each. Columns 1 to 8 come from fields 0 to 7, so a
            ' line needs at least eight fields.
            Do While fileReader.Peek() >= 0

                i = i + 1

                wID = fileReader.ReadLine()
                'カンマ区切りを取得
                splitstrs = wID.Split(sdelim4)
                For fn = 1 To 8
                    dData(i, fn) = splitstrs(fn - 1)
                Next
            Loop
            '閉じる
            fileReader.Close()

        Else
            System.Windows.Forms.MessageBox.Show(
                  "同伴者データファイルがありませんので作成します。")
            Dim fileWriter As New System.IO.StreamWriter(
                      dohanFile, False,
                      System.Text.Encoding.GetEncoding("Shift_JIS"))
            'StreamWriterを閉じる
            fileWriter.WriteLine("0")
            fileWriter.Close()
            dohanct = 0
        End If
    End Sub
    ''' <summary>
    ''' Overwrites all three data files from memory, in the layouts FileRead expects.
    ''' </summary>
    Public Sub FileWright()
        Dim sWr As String
        Dim splitstrs(6) As String
        Dim SaveFileDefault As String
        '1　文字の文字コードを定数として定義
        Const CrLf = vbCrLf
        '2　ファイル名を代入
        Dim myDocumentDir As String = _
      System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.ProgramFiles)
        '最後に\がないときは付ける
        If myDocumentDir.EndsWith("\") = False Then
            myDocumentDir = myDocumentDir & "\"
        End If

        clubFile = myDocumentDir & "GolfScore\" & "ClubData.txt"
        Dim fileWriter1 As New System.IO.StreamWriter(
          clubFile, False,
          System.Text.Encoding.GetEncoding("Shift_JIS"))
        ' A zero count writes nothing, not even the count line, so the file is left empty.
        If clubct = 0 Then
        Else
            fileWriter1.WriteLine(clubct)
            For i1 = 1 To clubct
                For i = 0 To 4
                    ' Columns 0 to 9 are joined with commas. FileRead skips the leading field, so
                    ' column 0 is written but not read back.
                    splitstrs(i) = (ccData(i1, 0, i) & "," & ccData(i1, 1, i) & "," & ccData(i1, 2, i) & "," &
                    ccData(i1, 3, i) & "," & ccData(i1, 4, i) & "," & ccData(i1, 5, i) & "," & ccData(i1, 6, i) & "," & ccData(i1, 7, i) & "," & ccData(i1, 8, i) & "," & ccData(i1, 9, i))
                    fileWriter1.WriteLine(splitstrs(i))
                Next
            Next
        End If
        'StreamWriterを閉じる
        fileWriter1.Close()

        playFile = myDocumentDir & "GolfScore\" & "PlayData.txt"
        Dim fileWriter2 As New System.IO.StreamWriter(
          playFile, False,
          System.Text.Encoding.GetEncoding("Shift_JIS"))
        If playct = 0 Then
        Else
            fileWriter2.WriteLine(playct)
            ' Each play record becomes six lines, with columns 0 to 27 per line, matching the
            ' six-line blocks that FileRead reads.
            For i2 = 1 To playct
                For i = 1 To 6
                    splitstrs(i) = (ppData(i2, 0, i) & "," & ppData(i2, 1, i) & "," & ppData(i2, 2, i) & "," &
                    ppData(i2, 3, i) & "," & ppData(i2, 4, i) & "," & ppData(i2, 5, i) & "," & ppData(i2, 6, i) & "," &
                    ppData(i2, 7, i) & "," & ppData(i2, 8, i) & "," & ppData(i2, 9, i) & "," & ppData(i2, 10, i) & "," &
                    ppData(i2, 11, i) & "," & ppData(i2, 12, i) & "," & ppData(i2, 13, i) & "," & ppData(i2, 14, i) & "," &
                    ppData(i2, 15, i) & "," & ppData(i2, 16, i) & "," & ppData(i2, 17, i) & "," & ppData(i2, 18, i) & "," &
                    ppData(i2, 19, i) & "," & ppData(i2, 20, i) & "," & ppData(i2, 21, i) & "," & ppData(i2, 22, i) & "," &
                    ppData(i2, 23, i) & "," & ppData(i2, 24, i) & "," & ppData(i2, 25, i) & "," & ppData(i2, 26, i) & "," &
                    ppData(i2, 27, i))
                    fileWriter2.WriteLine(splitstrs(i))
                Next
            Next
        End If
        'StreamWriterを閉じる
        fileWriter2.Close()

        ' The same DohanData.txt that FileRead opens.
        dohanFile = myDocumentDir & "GolfScore\" & "DohanData.txt"
        Dim fileWriter4 As New System.IO.StreamWriter(
        dohanFile, False,
        System.Text.Encoding.GetEncoding("Shift_JIS"))
        If dohanct = 0 Then
        Else
            fileWriter4.WriteLine(dohanct)
            For i4 = 1 To dohanct
                ' Columns 1 to 8 are written as fields 0 to 7, which FileRead maps straight back
                ' to the same columns.
                SaveFileDefault = dData(i4, 1) & "," & dData(i4, 2) & "," & dData(i4, 3) & "," &
                dData(i4, 4) & "," & dData(i4, 5) & "," & dData(i4, 6) & "," & dData(i4, 7) & "," & dData(i4, 8)
                fileWriter4.WriteLine(SaveFileDefault)
            Next
        End If
        'StreamWriterを閉じる
        fileWriter4.Close()
        ' Runs only after all three files are written and closed. It marks the data as saved and
        ' disables the toolbar save button and the popup save item.
        save = False
        frmMain.tsbSave.Enabled = False
        frmMain.popupSave.Enabled = False

    End Sub
    ''' <summary>
    ''' Loads the settings file. The first line is a format number, which decides how many value
    ''' lines follow.
    ''' </summary>
    Public Sub ReadSettei()
        Dim c_id As Integer
        Dim i As Integer
        Dim s As String
        Dim splitstrs() As String
        Dim fileReader As System.IO.StreamReader
        Dim sdelim() As Char
        '1　文字の文字コードを定数として定義
        Const CrLf = vbCrLf
        Dim myDocumentDir As String = _
      System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.ProgramFiles)
        '最後に\がないときは付ける
        If myDocumentDir.EndsWith("\") = False Then
            myDocumentDir = myDocumentDir & "\"
        End If

        'ファイル名を取得
        setFile = myDocumentDir & "GolfScore\" & "SetteiData.txt"
        If System.IO.File.Exists(setFile) Then
            '区切り文字（文字コード44はコンマ）
            sdelim = {Chr(44)}
            'Shift JISで読み込む
            fileReader = New System.IO.StreamReader(setFile, System.Text.Encoding.GetEncoding("shift_JIS"))

            setct = Val(fileReader.ReadLine())
            ' Format 0 holds only jun, and format 1 adds the check flag and the score. Missing
            ' values take the defaults True, 99 and 0, and setct is raised to SETEICT so a later
            ' WriteSettei writes the full layout. Any number other than 0 to 2 leaves setct as
            ' read and the other settings unchanged.
            Select Case setct
                Case 0
                    setct = SETEICT
                    jun = Val(fileReader.ReadLine())
                    CsGekiScoChk = True
                    CsGekiSco = 99
                    pkOp = 0

                Case 1
                    setct = SETEICT
                    jun = Val(fileReader.ReadLine())
                    ' The line is converted to Boolean, which matches the "True" or "False" text
                    ' that WriteSettei writes. Other text raises a conversion error.
                    CsGekiScoChk = fileReader.ReadLine()
                    CsGekiSco = Val(fileReader.ReadLine())
                    pkOp = 0

                Case 2
                    jun = Val(fileReader.ReadLine())
                    CsGekiScoChk = fileReader.ReadLine()
                    CsGekiSco = Val(fileReader.ReadLine())
                    pkOp = Val(fileReader.ReadLine())

            End Select
            '閉じる
            fileReader.Close()

        Else
            ' This branch does not create the GolfScore folder, so the folder must already exist,
            ' as FileRead ensures. The new file holds only the format number 0, and the in-memory
            ' settings get the same defaults as format 0, with jun set to 0.
            System.Windows.Forms.MessageBox.Show(
                  "設定ファイルがありませんので作成します。")
            Dim fileWriter As New System.IO.StreamWriter(
                      setFile, False,
                      System.Text.Encoding.GetEncoding("Shift_JIS"))
            'StreamWriterを閉じる
            fileWriter.WriteLine("0")
            fileWriter.Close()
            setct = SETEICT
            jun = 0
            CsGekiScoChk = True
            CsGekiSco = 99
            pkOp = 0

        End If
    End Sub
    Public Sub WriteSettei()
        Dim sWr As String
        Dim splitstrs(6) As String
        Dim SaveFileDefault As String
        Dim myDocumentDir As String = _
        System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.ProgramFiles)
        '最後に\がないときは付ける
        If myDocumentDir.EndsWith("\") = False Then
            myDocumentDir = myDocumentDir & "\"
        End If
        setFile = myDocumentDir & "GolfScore\" & "SetteiData.txt"
        Dim fileWriter As New System.IO.StreamWriter(
            setFile, False,
            System.Text.Encoding.GetEncoding("Shift_JIS"))

        ' Writes five lines in the order that format 2 reads them back: the format number, jun,
        ' the flag as True or False, the score and pkOp.
        fileWriter.WriteLine(setct)
        fileWriter.WriteLine(jun)
        fileWriter.WriteLine(CsGekiScoChk)
        fileWriter.WriteLine(CsGekiSco)
        fileWriter.WriteLine(pkOp)
        'StreamWriterを閉じる
        fileWriter.Close()
    End Sub
End Module
