Public Class Form1
    ''' <summary>
    ''' Shared generator for both random draws in Onpu_Syutudai: the range 1 to 4 and the note 1 to
    ''' 7.
    ''' </summary>
    Dim cRandom As Random = New Random() '初期化
    ''' <summary>
    ''' Reset and started at the end of every Mondai_Pack call, and stopped when an answer is given.
    ''' The elapsed time it holds is the answer time that is displayed.
    ''' </summary>
    Dim sw As Stopwatch = New Stopwatch()   '時間ストップウォッチ
    Dim Status As String = "OFF"    'おとめちゃんの状況
    Dim Otodake As String = "OFF"   '音だけ
    ''' <summary>
    ''' "OFF" means a question is showing and still unanswered. When Timer1_Tick sees "OFF", it
    ''' treats the question as timed out. Any other value makes the next tick ask a new question.
    ''' </summary>
    Dim Kaitou_ari As String = "ON"     'なんかの最中
    Dim O_area As Integer   '問題の範囲＆打つ場所のために使う
    Dim kaimei As Integer   '問題の階名
    Dim Y_do As Integer = 0     '問題の縦位置
    ''' <summary>
    ''' Starts equal to kaimei (both 0), so the repeat loop in Onpu_Syutudai runs on the very first
    ''' question too.
    ''' </summary>
    Dim kaimei_B As Integer = 0     '以前の問題の階名（前問と同じ問題は連発しない）
    Dim Zenmon As Integer = 3   '全問正解を目指す問題数
    Dim Monme As Integer = 0    '何問目か
    Dim Seikai As Integer = 0   '正解数
    Dim Kjikan As TimeSpan      '時間
    Dim Kankaku As Single       '問題出し間隔

    Dim W_pinpon As System.IO.Stream = My.Resources.ResourceManager.GetObject("pinpon")
    Dim W_bu As System.IO.Stream = My.Resources.bu   '間違い時の音
    Dim W_jikangire As System.IO.Stream = My.Resources.jikangire_w   '時間切れの音
    Dim W_fanfare As System.IO.Stream = My.Resources.fanfare   '終了時のファンファーレ

    ''' <summary>
    ''' Indexed as Oto(O_area, kaimei). Both indexes start at 1, so row 0 and column 0 stay empty.
    ''' </summary>
    Dim Oto(4, 7) As System.IO.Stream    'resourceの音名とおとめの音名は同じなので


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Start_junbi()
        Oto_define()
    End Sub

    ''' <summary>
    ''' Sets Kaitou_ari to "ON" so the next tick asks a question. At form load Status is still
    ''' "OFF", so the first tick just shows the start picture instead.
    ''' </summary>
    Private Sub Start_junbi()    '再スタートだったり準備
        P_Onpu.Parent = P_Gosen   '5線譜の背景を透過にさせるため
        P_Onpu.Left = 250       'ト音ひくい設定
        Gazou_OFF()       'おとめちゃんの反応アイコン類
        P_Start.Visible = True   'スタートのボタンを表示
        Kaitou_ari = "ON"        'もんだい表示無しに設定（はじめの問題を出させるため）
        Button_OK()    '打てるボタンにする
        Timer1.Enabled = True  '問題出しタイマ始動
        Monme = 0   '問題数をリセット
        Seikai = 0  'せいかい数もリセット
        Kankaku = TB_Kankaku.Value  '問題間隔をセット
        ' Timer1.Interval is in milliseconds, so a slider value of 3 gives 3000.
        Timer1.Interval = Kankaku * 1000  'タイマーにも問題間隔をセット
        L_Monme.Text = Monme.ToString   '問題数をリセット
        L_Seikai.Text = Seikai.ToString   'せいかい数をリセット
        L_Kankaku.Text = Kankaku.ToString   '問題間隔をリセット
        L_Kjikan.Text = "0" 'かかったじかんをリセット

    End Sub

    ''' <summary>
    ''' Resource names are built as "_" plus the range digit plus the note digit. For example, range
    ''' 2 and note 3 load "_23".
    ''' </summary>
    Private Sub Oto_define()  'Oto(n,m)変数のnは問題のエリア、mは階名を表す
        For n = 1 To 4
            For m = 1 To 7
                Oto(n, m) = My.Resources.ResourceManager.GetObject("_" & n.ToString & m.ToString)
            Next
        Next

    End Sub

    Private Sub Gazou_OFF()  'おとめちゃんのアイコンやらを消す
        P_Start.Visible = False  'スタートボタンの表示
        P_Maru.Visible = False   '正解
        P_Zannen.Visible = False  '残念
        P_Ganba.Visible = False   '頑張ってね
        P_Jikangire.Visible = False 'じかんぎれ
        P_Otsukare.Visible = False 'お疲れ様
        P_Onpu.Visible = False    '音符
        P_Hojosen.Visible = False   '補助線
        P_Hojosen2.Visible = False   '補助線2
        P_Hatena.Visible = False  'はてな
        L_KonoOto.Visible = False   'この音でした
    End Sub


    Private Sub CX_Zenmon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CX_Zenmon.SelectedIndexChanged   '全問数
        ' Integer.Parse throws if the combo box text is not a whole number.
        Zenmon = Integer.Parse(CX_Zenmon.Text)  'その問題数にする
    End Sub

    Private Sub B_Start_Click(sender As Object, e As EventArgs) Handles B_Start.Click   'スタートボタンが押されたとき
        Start_junbi()   '準備（再スタートの場合必要）
        Status = "ON"    'スタートだとマークをスタートのONに
        ' Turning the timer off and back on around Mondai_Pack restarts its countdown. The full
        ' interval is then measured from the moment the first question appears.
        Timer1.Enabled = False  'スタート後にタイマー割込みを無効
        Mondai_Pack()
        Timer1.Enabled = True   'を有効にする
    End Sub

    Private Sub B_END_Click(sender As Object, e As EventArgs) Handles B_End.Click  'おとめちゃんが停止ボタンの時にストップさせる
        ' Timer1_Tick checks this flag first, so any later tick only shows the start picture.
        Status = "OFF"  'stop中だとmarkをstop中のOFFにする
        Button_Lock() 'ボタンマウスロック
        P_Start.Visible = True   'スタートボタンの表示
        Timer1.Enabled = False

    End Sub

    Private Sub Button_OK()   'ボタンを打てるようにする
        B_do.Enabled = True
        B_re.Enabled = True
        B_mi.Enabled = True
        B_fa.Enabled = True
        B_so.Enabled = True
        B_la.Enabled = True
        B_si.Enabled = True
    End Sub
    Private Sub Button_Lock()  'ボタンを打てないようにする
        B_do.Enabled = False
        B_re.Enabled = False
        B_mi.Enabled = False
        B_fa.Enabled = False
        B_so.Enabled = False
        B_la.Enabled = False
        B_si.Enabled = False
    End Sub

    Private Sub Seikai_t()   'sub routine  正解の動作
        Timer1.Enabled = False  '割込み停止
        P_Maru.Visible = True 'マルの表示

        Kaitou_ari = "ON"   'もう答えた
        ' After this, Timer1 is re-enabled with Kaitou_ari set to "ON". One interval later, the
        ' tick moves on to the next question.
        F_Audio_Play(W_pinpon) 'ピンポンの音をならす
        Button_Lock()  'ボタン操作停止
        ' In sound-only mode the note was hidden behind the question mark. It is drawn now so the
        ' player can see the answer.
        If Otodake = "ON" Then
            P_Hatena.Visible = False
            L_KonoOto.Text = "せいかい"
            L_KonoOto.Visible = True
            Onpu_Draw()
        End If
        Seikai += 1  '正解数
        L_Seikai.Text = Seikai.ToString   '正解数をラベルに出力
        sw.Stop()
        Kjikan = sw.Elapsed
        ' TimeSpan.ToString gives "hh:mm:ss.fffffff", and Mid takes characters 8 to 11. For
        ' example, "00:00:03.1234567" shows as "3.12": the units digit of the seconds plus two
        ' decimals.
        L_Kjikan.Text = Mid(Kjikan.ToString, 8, 4) 'かかった時間をラベルに出力
        Timer1.Enabled = True    'タイマースタート

    End Sub

    Private Sub Machigai_t() 'sub routine 間違い
        Timer1.Enabled = False
        P_Zannen.Visible = True 'バツの表示
        Kaitou_ari = "ON"  '答え済み状態
        F_Audio_Play(W_bu)         'ブザー
        Button_Lock()
        If Otodake = "ON" Then
            P_Hatena.Visible = False
            L_KonoOto.Text = "この音でした"
            L_KonoOto.Visible = True
            Onpu_Draw()
        End If

        sw.Stop()
        Kjikan = sw.Elapsed
        L_Kjikan.Text = Mid(Kjikan.ToString, 8, 4) 'かかった時間をラベルに出力
        Timer1.Enabled = True    'タイマースタート
    End Sub

    Private Sub Seikai_Hantei(Kaimei_Button As Integer) '正解だったらSUBseikai_tに
        ' Each note button passes its own number, 1 (do) to 7 (si). A press counts as correct only
        ' when that number equals kaimei.
        If kaimei = Kaimei_Button Then Seikai_t() _
        Else Machigai_t()
    End Sub

    Private Sub B_do_Click(sender As Object, e As EventArgs) Handles B_do.Click
        Seikai_Hantei(1)
    End Sub

    Private Sub B_re_Click(sender As Object, e As EventArgs) Handles B_re.Click
        Seikai_Hantei(2)
    End Sub

    Private Sub B_mi_Click(sender As Object, e As EventArgs) Handles B_mi.Click
        Seikai_Hantei(3)
    End Sub

    Private Sub B_fa_Click(sender As Object, e As EventArgs) Handles B_fa.Click
        Seikai_Hantei(4)
    End Sub

    Private Sub B_so_Click(sender As Object, e As EventArgs) Handles B_so.Click
        Seikai_Hantei(5)
    End Sub

    Private Sub B_la_Click(sender As Object, e As EventArgs) Handles B_la.Click
        Seikai_Hantei(6)
    End Sub

    Private Sub B_si_Click(sender As Object, e As EventArgs) Handles B_si.Click
        Seikai_Hantei(7)
    End Sub

    Private Sub F_Audio_Play(W_file As System.IO.Stream) '音を
        ' Any sound still playing is cut off first, so only one sound plays at a time.
        My.Computer.Audio.Stop()
        ' The same stream object is reused for every playback, so it must be rewound before each
        ' play.
        W_file.Seek(0, System.IO.SeekOrigin.Begin)
        My.Computer.Audio.Play(W_file, AudioPlayMode.Background)
    End Sub

    Private Sub Jikangire() 'じかんぎれ
        Button_Lock()
        Timer1.Enabled = False
        Gazou_OFF()
        P_Jikangire.Visible = True
        If Otodake = "ON" Then
            P_Hatena.Visible = False
            L_KonoOto.Text = "この音でした"
            L_KonoOto.Visible = True
            Onpu_Draw()
        Else : End If
        F_Audio_Play(W_jikangire)
        P_Jikangire.Visible = True
        ' Sleep blocks the form's thread for one second before the timer is turned on again.
        System.Threading.Thread.Sleep(1000)
        Timer1.Enabled = True
    End Sub

    Private Sub Mondai_Pack()     '1セットの問題が出るSub
        ' Monme is counted before the check. With Zenmon = 3, calls 1 to 3 ask questions and call
        ' 4 plays the fanfare.
        Monme += 1    '問題数を加算
        If Zenmon >= Monme Then    '終わる問題数に達していなければ以下実行

            L_Monme.Text = Monme.ToString   '何問目か
            Onpu_Syutudai()  '問題の場所（ランダム生成）

            If Otodake = "ON" Then
                P_Hatena.Visible = True
                ' In sound-only mode the note is played here, at question time. Onpu_Draw skips
                ' playing it later when it reveals the answer.
                F_Audio_Play(Oto(O_area, kaimei))  '問題の高さ・エリア・音名で鳴らす
            Else : Onpu_Draw()    '音符を描く
            End If
        Else   '終わる問題数に達していたら
            F_Audio_Play(W_fanfare)  'ファンファーレ
            P_Otsukare.Visible = True   'お疲れさま画面
            ' With Status "OFF", the next tick stops the timer and shows the start picture.
            Status = "OFF"  'おとめちゃんstopのお知らせ
        End If        'もんだい数での送り
        ' The stopwatch is restarted even after the final fanfare.
        sw.Reset()
        sw.Start()
    End Sub

    Private Sub Onpu_Syutudai()   '問題を決める
        Gazou_OFF()
        P_Ganba.Visible = True        'がんばれアイコン
        Button_OK()    'マウス操作可にする
        Kaitou_ari = "OFF"    'すなわち新しい問題

        'チェックボックスが並んでいるならひとつチェックを入れる（0だと新しい問題出せない）
        If (CB_Toon2.Checked = False And
            CB_Toon1.Checked = False And
            CB_Heon1.Checked = False And
            CB_Heon2.Checked = False) Then
            ' At least one range must be checked, otherwise the While loop below could never find
            ' a range and would never end.
            CB_Toon1.Checked = True
        End If
        Y_do = 0   '縦座標を初期化
        'チェックされている範囲に問題を出す
        While Y_do = 0
            ' The loop keeps drawing a range from 1 to 4 until it hits one whose checkbox is
            ' ticked. Y_do then holds the vertical pixel position of that range's note 1.
            O_area = cRandom.Next(4) + 1    '問題のエリア決定（トレブルクレフのたかいひくい、へたかいひくい）

            If O_area = 1 And CB_Toon2.Checked Then
                Y_do = 85
            ElseIf O_area = 2 And CB_Toon1.Checked Then
                Y_do = 170
            ElseIf O_area = 3 And CB_Heon1.Checked Then
                Y_do = 338
            ElseIf O_area = 4 And CB_Heon2.Checked Then
                Y_do = 423
            Else
                Y_do = 0
            End If

        End While                       '選択範囲外の選び直し
        ' 以下外来れ連続問題の封印（2連続していたら）
        While kaimei_B = kaimei
            kaimei = cRandom.Next(7) + 1    '問題の階名決定
        End While
        kaimei_B = kaimei   '今回の問題の階名を前回問題（upper Sabroutin)に記憶

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Status = "OFF" Then
            Timer1.Enabled = False   '問題も出ないし
            Button_Lock()    'ボタンも押せない
            Gazou_OFF()   '絵が表示されない
            P_Start.Visible = True        'が表示されるのみ

        ElseIf Kaitou_ari = "OFF" Then   '問題が出されていて、ボタンが選ばれていない
            Jikangire()   ' じかんぎれ操作
            ' Setting an empty string means neither "OFF" nor the Status check applies on the next
            ' tick. The next tick therefore falls to Mondai_Pack and asks the next question.
            Kaitou_ari = ""
        Else     '問題はなく、誰かが答える前（スタートボタンを押した時
            Mondai_Pack()
        End If
    End Sub

    Private Sub TB_Kankaku_Scroll(sender As Object, e As EventArgs) Handles TB_Kankaku.Scroll
        ' A slider value of 0 sets a 500 ms interval, but Kankaku and its label are left
        ' unchanged.
        If TB_Kankaku.Value = 0 Then
            Timer1.Interval = 500
        Else
            Timer1.Interval = TB_Kankaku.Value * 1000
            Kankaku = Timer1.Interval / 1000
            L_Kankaku.Text = Kankaku.ToString
        End If
    End Sub

    Private Sub Onpu_Draw()   '音符を表示して、問題の音を鳴らす
        P_Hojosen.Left = 235
        P_Hojosen2.Left = 235

        '縦座標決定
        Dim onpu_top As Integer = Y_do - (kaimei - 1) * 12.4

        If Otodake = "OFF" Then F_Audio_Play(Oto(O_area, kaimei))

        P_Onpu.Visible = True       '音符の表示
        P_Onpu.Top = onpu_top       '縦位置決定
        ' Ledger lines are shown only for notes that fall outside the staff. That is notes 6 and 7
        ' in range 1, note 1 in range 2, and notes 1 to 3 in range 4. Range 3 never needs one.
        If O_area = 1 Then
            If kaimei = 6 Then
                P_Hojosen.Visible = True
                P_Hojosen.Top = onpu_top + 12.5
            End If
            If kaimei = 7 Then
                P_Hojosen.Visible = True
                P_Hojosen.Top = onpu_top + 25
            End If
        ElseIf O_area = 2 Then
            If kaimei = 1 Then
                P_Hojosen.Visible = True
                P_Hojosen.Top = onpu_top + 12.5
            End If
        ElseIf O_area = 4 Then
            ' Note 1 of range 4 needs two ledger lines, placed above and below the note.
            If kaimei = 1 Then
                P_Hojosen.Visible = True
                P_Hojosen.Top = onpu_top + 13
                P_Hojosen2.Visible = True
                P_Hojosen2.Top = onpu_top - 12.5
            End If

            If kaimei = 2 Then
                P_Hojosen.Visible = True
                P_Hojosen.Top = onpu_top
            End If
            If kaimei = 3 Then
                P_Hojosen.Visible = True
                P_Hojosen.Top = onpu_top + 12.5
            End If

        End If
    End Sub

    Private Sub CB_Otodake_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Otodake.CheckedChanged '音だけチェックボックスをチェックして
        ' The new mode takes effect at the next question. Mondai_Pack and the answer handlers read
        ' Otodake each time they run.
        If CB_Otodake.Checked = True Then Otodake = "ON" Else Otodake = "OFF"
        '以後いぜんは音符が出ても音符が書いてなく、はてなマークが出る
    End Sub

End Class
