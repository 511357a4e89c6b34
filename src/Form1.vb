''' <summary>
''' Runs a window for drawing an on/off dot pattern on a 48 by 8 grid of cells, saving it to text
''' files and sending it over a serial port. Mouse events change single cells through m_Canvus, and
''' button and menu events clear or scroll the whole pattern. Each change is followed by
''' m_Canvus.paint and PictureBox1.Refresh, so the bitmap shown in PictureBox1 matches
''' m_PatternData. Before most edits writeUndobuf copies the pattern into m_PatternDataUndobuf, and
''' undo swaps the two copies, giving one level of undo that a second undo reverses. The one
''' SerialPort object is shared with the settings file, which keeps its port name between runs, and
''' with the port options dialog.
''' </summary>
Public Class Form1

    Const CELL_WIDTH As Integer = 16 'セルの幅(ドット)
    Const CELL_HEIGHT As Integer = 16 'セルの高さ(ドット)
    Const PATTERN_WIDTH As Integer = 48 'パターンの幅(セル数)
    Const PATTERN_HEIGHT As Integer = 8
    Const FILENAME_SETTING As String = "patterneditor.ini" '設定ファイルの名前
    ''' <summary>
    ''' download waits this long after each byte, so a 48-column pattern takes about 4.8 seconds to
    ''' send.
    ''' </summary>
    Const COM_WAIT As Integer = 100 'ポートに対し設定するスリープミリ秒数
    Const FORM_CAPTION As String = "パターンエディタ GARTATIX WORKSHOP" 'フォームのタイトル

    Private m_Canvus As Canvus 'キャンバス－操作対象(これに対し操作をする)
    Private m_PatternData As PatternData 'キャンバスの操作を記憶するもの
    Private m_PatternDataUndobuf As PatternData 'アンドゥ用バッファ
    Private m_FileName As String 'パターンファイル名
    Private m_ComPort As IO.Ports.SerialPort 'シリアルポート
    ''' <summary>
    ''' When True, setFormCaption adds an asterisk after the file name in the caption.
    ''' </summary>
    Private m_flagUpdate As Boolean = False '未保存なのか？

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_PatternData = New PatternData(PATTERN_WIDTH, PATTERN_HEIGHT)
        ' Has the same size as m_PatternData, because undo and writeUndobuf copy whole patterns
        ' between the two.
        m_PatternDataUndobuf = New PatternData(PATTERN_WIDTH, PATTERN_HEIGHT)
        'パターンデータをバッファで初期化
        m_PatternDataUndobuf.duplicatePattern(m_PatternData)
        ' At 16 pixels per cell, 48 by 8 cells give a 768 by 128 pixel drawing area, and
        ' putDotAtPicturebox reverses this scale.
        PictureBox1.Width = CELL_WIDTH * PATTERN_WIDTH
        PictureBox1.Height = CELL_HEIGHT * PATTERN_HEIGHT
        ' This bitmap is the drawing surface: m_Canvus draws into it through the Graphics created
        ' next, and PictureBox1 shows it whenever it is refreshed.
        PictureBox1.Image = New Bitmap(PictureBox1.Size.Width, PictureBox1.Size.Height)
        ' m_PatternData is passed as a reference, so it is the same object that save, download,
        ' undo and the scroll handlers work on.
        m_Canvus = New Canvus(Graphics.FromImage(PictureBox1.Image), m_PatternData, CELL_WIDTH, CELL_HEIGHT)
        ' Defaults to COM1 at 9600 baud, no parity, 8 data bits and one stop bit; loadSettingFile
        ' may replace the port name when the form loads.
        m_ComPort = New IO.Ports.SerialPort("COM1", 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
    End Sub

    'Canvus上で操作があったときの処理
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Only the press stores the undo state, and the MouseMove calls during a drag do not, so
        ' one undo reverts the whole stroke.
        writeUndobuf() 'Undo用のバッファに書く
        'ドットを打つ
        putDotAtPicturebox(e.X, e.Y, e.Button)

        ' Refresh repaints PictureBox1, which raises Paint and so redraws through m_Canvus.paint.
        PictureBox1.Refresh()
    End Sub

    'Canvus上でマウスが動いたときの処理
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        'ドットを打つ
        putDotAtPicturebox(e.X, e.Y, e.Button)

        ' MouseMove also fires when no button is held; putDotAtPicturebox then matches neither
        ' branch and changes nothing.
        PictureBox1.Refresh()
    End Sub

    'canvas上に書く
    Private Sub putDotAtPicturebox(ByVal x As Integer, ByVal y As Integer, ByVal button As Integer)
        'マウスポインタの場所をCanvus上のセル座標へ変換
        x = Int(x / CELL_WIDTH)
        ' Int rounds down, so a pixel maps to the cell it lies in: x = 37 gives 37 / 16 = 2.3125,
        ' which is cell 2.
        y = Int(y / CELL_HEIGHT)
        ' The left button sets the cell to 1 and the right button sets it to 0; any other button
        ' does nothing.
        If button = MouseButtons.Left Then
            m_Canvus.putADot(1, x, y)
        ElseIf button = MouseButtons.Right Then
            m_Canvus.putADot(0, x, y)
        End If
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Runs on every repaint of PictureBox1, including each one caused by Refresh after an
        ' edit.
        m_Canvus.paint()
    End Sub


    '閉じられようとしている
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim msgRet As Integer '体裁を決めるものまたは入力された値
        '終了OKか？
        msgRet = MsgBox("アプリケーションを終了します。", MsgBoxStyle.OkCancel, FORM_CAPTION)
        ' Cancel keeps the form open and skips the settings save; OK writes the current port name
        ' to the settings file before the form closes.
        If msgRet = MsgBoxResult.Cancel Then
            e.Cancel = True
        Else
            '設定を保存
            saveSettingFile(FILENAME_SETTING)

        End If
    End Sub

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Reads the settings file before anything else, so m_ComPort already holds the stored port
    ''' name when the form appears.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '設定を読み込み
        Me.loadSettingFile(FILENAME_SETTING)
        'フォームのキャプションをセット
        setFormCaption()
        SaveFileDialog1.Filter = "パターンファイル(*.ptn)|*.ptn"
        OpenFileDialog1.Filter = "パターンファイル(*.ptn)|*.ptn"
        '描画
        m_Canvus.paint()
        PictureBox1.Refresh()

        'ポートの存在チェック
        Try 'ポートがあるか
            ' This check only warns: whether the list is empty or the lookup throws, the same
            ' message appears and the form keeps running with the configured port name.
            Dim s() As String = IO.Ports.SerialPort.GetPortNames()
            If s.Length < 1 Then
                MsgBox("このＰＣの通信ポート（シリアルポート/RS-232Cポート）を認識できません。" & vbCrLf & _
                               "ＰＣに通信ポートが付いているか確認してください。" & vbCrLf & _
                               "（通信ポートがあるにもかかわらずこのメッセージが出ている場合" & _
                               "通信ポートのドライバがインストールされていない可能性があります。）", MsgBoxStyle.OkOnly, FORM_CAPTION)
            End If
        Catch
            MsgBox("このＰＣの通信ポート（シリアルポート/RS-232Cポート）を認識できません。" & vbCrLf & _
                   "ＰＣに通信ポートが付いているか確認してください。" & vbCrLf & _
                   "（通信ポートがあるにもかかわらずこのメッセージが出ている場合" & _
                   "通信ポートのドライバがインストールされていない可能性があります。）", MsgBoxStyle.OkOnly, FORM_CAPTION)
        End Try

    End Sub

    'フォームのキャプションをセットして画面に反映
    Private Sub setFormCaption()
        'キャプションを設定
        If m_FileName = "" Then
            ' Example: with no file name and m_flagUpdate False, the caption becomes 新規ファイル, then
            ' a dash, then FORM_CAPTION.
            Me.Text = "新規ファイル"
        Else
            Me.Text = m_FileName
        End If
        If m_flagUpdate = True Then Me.Text = Me.Text & "*"
        Me.Text = Me.Text & " - " & FORM_CAPTION
    End Sub


    'ダウンロードして成功しかたどうか
    Private Function download() As Boolean
        ' Packs each column into one byte from cells holding 0 or 1. buf starts at 1 for the
        ' bottom row and doubles going up, so with height 8 the bottom row is bit 0 and row 0 is
        ' bit 7. Cells set at y = 0 and y = 7 give 128 + 1 = 129.
        Dim outpattern(m_PatternData.getWidth) As Byte '出力用パターン
        Dim buf As Integer '二進数列作成のための使い捨て
        Dim x, y As Integer 'ループカウンタ

        'パターンの作成
        For x = 0 To m_PatternData.getWidth
            buf = 1
            For y = m_PatternData.getHeight - 1 To 0 Step -1
                outpattern(x) = outpattern(x) Or m_PatternData.getPattern(x, y) * buf
                buf = buf * 2
            Next
        Next

        'ポート情報取得
        With m_ComPort

            ' Any failure while opening or writing closes the port, shows a message that points to
            ' the port settings menu, and returns False, so the caller shows no completion
            ' message.
            Try 'ポートを開く
                If Not .IsOpen Then .Open()
                ' Sends one byte per column in column order and pauses COM_WAIT ms after each.
                ' Sleep runs on the UI thread, so the form does not respond until the transfer
                ' ends.
                For x = 0 To m_PatternData.getWidth - 1
                    .Write(outpattern, x, 1)
                    System.Threading.Thread.Sleep(COM_WAIT)
                Next
                ' The port is closed after each transfer, so every call to download opens it
                ' again.
                If .IsOpen Then .Close()


            Catch ex As Exception ' パラメータ：オブジェクト型で参照する
                If .IsOpen Then .Close()
                'シリアルポートで正しく通信ができませんでした
                MsgBox("通信ポート「" & .PortName & "」で通信を開始できませんでした。" & vbCrLf & _
                       "通信ポートが使用中か，ポートの設定が正しくない可能性があります。" & vbCrLf & vbCrLf & _
                       "通信ポートはメニューの「設定(S)」→「通信ポートの設定(P)」で正しく設定できます。", MsgBoxStyle.OkOnly, FORM_CAPTION)
                Return False
            End Try
        End With

        Return True
    End Function

    ''' <summary>
    ''' Writes a header line and then one value per cell with no separators, column by column with x
    ''' outer and y inner, which is the order loadFile reads back. A 48 by 8 pattern of 0s and 1s
    ''' gives 384 characters after the header.
    ''' </summary>
    Private Sub saveFile(ByVal fileName As String)
        Dim x, y As Integer 'ループカウンタ
        Try
            Dim f As IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter(fileName, False, System.Text.Encoding.ASCII)

            f.WriteLine("gartatix.edu bravolor campus workshop2008.3 v1") 'ファイルの先頭

            For x = 0 To m_PatternData.getWidth - 1
                For y = 0 To m_PatternData.getHeight - 1
                    f.Write(m_PatternData.getPattern(x, y))
                Next
            Next
            ' Reached only after every cell has been written. If opening or writing fails, the
            ' exception message is shown and the file name stays as it was.
            m_FileName = fileName
            setFormCaption()
            f.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, FORM_CAPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the current pattern with one read from fileName, after first saving the current
    ''' pattern to the undo buffer.
    ''' </summary>
    Private Sub loadFile(ByVal fileName As String)
        Dim x, y, zyusin As Integer
        Dim magicWord As String
        writeUndobuf() 'Undo用のバッファに書く
        Try
            Dim f As IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(fileName, System.Text.Encoding.ASCII)
            magicWord = f.ReadLine()
            ' A wrong first line leaves the pattern, file name and caption unchanged, although
            ' writeUndobuf has already run.
            If magicWord <> "gartatix.edu bravolor campus workshop2008.3 v1" Then
                'パターンファイル以外
                MsgBox("このファイルはKCG WORKSHOPパターンファイルではありません。", MsgBoxStyle.OkOnly, FORM_CAPTION)
                f.Close()
                Exit Sub
            End If

            m_FileName = fileName
            setFormCaption()
            For x = 0 To m_PatternData.getWidth - 1
                For y = 0 To m_PatternData.getHeight - 1
                    ' Reads one character per cell. Anything other than '1', including line
                    ' breaks and the end of a short file, clears that cell.
                    zyusin = f.Read()
                    If zyusin = AscW("1"c) Then
                        m_PatternData.setPattern(1, x, y)
                    Else
                        m_PatternData.setPattern(0, x, y)
                    End If
                Next
            Next
            f.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, FORM_CAPTION)
        End Try
    End Sub

    ''' <summary>
    ''' The first line is read and skipped without a check. The third line becomes the port name
    ''' only if the second line is [PORT_NAME]; otherwise the port name stays as it was. If the file
    ''' is missing or cannot be read, the port falls back to COM1. The baud rate ends at 9600 on
    ''' both paths.
    ''' </summary>
    Private Sub loadSettingFile(ByVal fileName As String)
        'ファイルを開く
        Try
            Dim f As IO.TextReader = My.Computer.FileSystem.OpenTextFileReader(fileName, System.Text.Encoding.ASCII)
            Dim s As String
            s = f.ReadLine()
            s = f.ReadLine()
            If s = "[PORT_NAME]" Then
                s = f.ReadLine()
                m_ComPort.PortName = s
            End If
            m_ComPort.BaudRate = 9600
            f.Close()

        Catch ex As Exception
            m_ComPort.PortName = "COM1"
            m_ComPort.BaudRate = 9600
        End Try

    End Sub

    'KCGエディタ設定ファイルに書き込み
    Private Sub saveSettingFile(ByVal fileName As String)
        ' Writes the three-line layout that loadSettingFile reads. Any error is swallowed, so a
        ' failed save shows no message.
        Try
            Dim f As IO.TextWriter = My.Computer.FileSystem.OpenTextFileWriter(fileName, False, System.Text.Encoding.ASCII)
            f.WriteLine("gartatix.edu bravolor campus workshop2008.3 conf v1")
            f.WriteLine("[PORT_NAME]")
            f.WriteLine(m_ComPort.PortName)
            f.Close()
        Catch ex As Exception
        End Try

    End Sub

    'undoを実行する
    Private Sub undo()
        ' Swaps the current pattern and the undo buffer through a temporary copy, so a second undo
        ' restores the state the first one removed.
        Dim tmpBuf As PatternData
        tmpBuf = New PatternData(m_PatternData.getWidth, m_PatternData.getHeight)
        tmpBuf.duplicatePattern(m_PatternData)
        m_PatternData.duplicatePattern(m_PatternDataUndobuf)
        m_PatternDataUndobuf.duplicatePattern(tmpBuf)

        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    'undoのためにバッファに書き込む
    Private Sub writeUndobuf()
        ' Called before a change so that undo can return to the pattern as it is at this moment.
        m_PatternDataUndobuf.duplicatePattern(m_PatternData)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stays disabled while download blocks, and is enabled again whether the transfer
        ' succeeded or failed.
        Me.Button1.Enabled = False
        If download() Then
            System.Threading.Thread.Sleep(50)
            MsgBox("転送終了しました。", MsgBoxStyle.OkOnly, FORM_CAPTION)
        End If
        Me.Button1.Enabled = True
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        writeUndobuf() 'Undo用のバッファに書く
        ' The undo state was stored before clearing, so undo brings the drawing back.
        m_Canvus.clear()
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click 'scroll left
        writeUndobuf() 'Undo用のバッファに書く
        ' Scrolls the whole grid, from cell (0, 0) to the last column and row.
        m_PatternData.scrollLeft(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click 'scroll right
        writeUndobuf() 'Undo用のバッファに書く
        m_PatternData.scrollRight(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click 'scroll down
        writeUndobuf() 'Undo用のバッファに書く
        m_PatternData.scrollDown(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click 'scroll upper
        writeUndobuf() 'Undo用のバッファに書く
        m_PatternData.scrollUp(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click 'new
        ' Clears before writing the undo buffer, so both copies end up empty and undo after New
        ' cannot bring back the earlier drawing.
        m_Canvus.clear()
        writeUndobuf() 'Undo用のバッファに書く
        m_Canvus.paint()
        PictureBox1.Refresh()
        '新規作成フラグを立てる
        m_FileName = ""
        setFormCaption()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click 'load file
        Dim fileName As String
        ' Cancelling the dialog leaves the pattern, the file name and the undo buffer unchanged.
        If (OpenFileDialog1.ShowDialog = DialogResult.OK) Then
            fileName = OpenFileDialog1.FileName
            loadFile(fileName)
            m_Canvus.paint()
            ' Only when a file was chosen. Afterwards the undo buffer equals the shown pattern.
            writeUndobuf() 'Undo用のバッファに書く
        End If
        PictureBox1.Refresh()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click 'save file
        Dim fileName As String
        ' Once a file has been saved or opened, Save writes to that file without asking.
        If m_FileName <> "" Then
            saveFile(m_FileName)
        Else
            If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                fileName = SaveFileDialog1.FileName
                saveFile(fileName)
            End If
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click 'save file as
        Dim fileName As String
        If (SaveFileDialog1.ShowDialog = DialogResult.OK) Then
            fileName = SaveFileDialog1.FileName
            saveFile(fileName)
        End If
    End Sub

    Private Sub DownloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadToolStripMenuItem.Click 'download
        Me.Button1.Enabled = False
        ' Disables Button1 just as Button1_Click does, and enables it again after the transfer
        ' whatever the outcome.
        If download() Then
            System.Threading.Thread.Sleep(50)
            MsgBox("転送終了しました", MsgBoxStyle.OkOnly, FORM_CAPTION)
        End If
        Me.Button1.Enabled = True

    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click 'quit
        ' Closing goes through Form1_FormClosing, so the confirmation and the settings save also
        ' apply here.
        Me.Close()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click 'undo
        undo()
    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click 'clear canvus
        ' Same steps as Button2_Click, so a clear from the menu can also be undone.
        writeUndobuf()
        m_Canvus.clear()
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub ScrollUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollUpToolStripMenuItem.Click 'scroll up
        writeUndobuf()
        ' Same operation as Button3_Click, applied to the whole grid.
        m_PatternData.scrollUp(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub ScrollDownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollDownToolStripMenuItem.Click 'scroll down
        writeUndobuf()
        m_PatternData.scrollDown(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub ScrollLeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollLeftToolStripMenuItem.Click 'scroll left
        writeUndobuf()
        m_PatternData.scrollLeft(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub ScrollRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollRightToolStripMenuItem.Click 'scroll right
        writeUndobuf()
        m_PatternData.scrollRight(0, 0, m_PatternData.getWidth - 1, m_PatternData.getHeight - 1, True)
        m_Canvus.paint()
        PictureBox1.Refresh()
    End Sub

    Private Sub OptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionToolStripMenuItem.Click 'com port option
        ' Passes the same SerialPort object through Tag, and saveSettingFile later reads PortName
        ' from this object.
        frmComOption.Tag = m_ComPort
        frmComOption.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click 'about
        frmAbout.ShowDialog()
    End Sub

    Private Sub PictureBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick
        ' Opens the web address with the system's default handler for it.
        System.Diagnostics.Process.Start("http://www.gartatix.example/")
    End Sub

End Class
