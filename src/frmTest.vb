''' <summary>
''' Runs a picture memory quiz. A timer shows ten pictures from one random category in shuffled
''' order, then shows one of them again, and the player clicks the button for the position where it
''' first appeared. MakeQuestion sets the shared state: Cat, the shuffled Order(1..10) and the
''' target position Correct. Each start path either calls MakeQuestion or reuses that state before
''' it enables Timer1. Timer1_Tick steps ImNo through the sequence and switches to the answer phase
''' after the tenth picture. Each answer button stores its position in Ans and calls AnsProcess,
''' which updates Win and Lost, plays a sound, and either starts the next round through NextGame or
''' ends with the finale prompt.
''' </summary>
Public Class frmTest

#Region "宣言部"
    Dim ImNo As Integer
    Dim Cat As Integer  '問題カテゴリー
    ''' <summary>
    ''' Order(0) is unused. Slots 1 to 10 hold a permutation of 1 to 10 that gives which picture of
    ''' the category is shown at each step.
    ''' </summary>
    Dim Order(10) As Integer    '表示順格納用
    ''' <summary>
    ''' A position from 1 to 10 in the shown sequence; the answer button with this number is the
    ''' right one.
    ''' </summary>
    Dim Correct As Integer  'どこに表示するかを格納
    Dim Ans As Integer  'プレーヤの解答を格納
    Dim PicNo As Integer
    Dim Win As Integer  '勝ち数
    Dim Lost As Integer '負け数
    'サウンドを連続再生させるのに必要
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer

#End Region

    'はじめるボタンを押してください
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' This is zero rather than one because Timer1_Tick increments before it shows a picture,
        ' so the first tick shows Order(1).
        ImNo = 0    'イメージ番号
        Timer1.Enabled = True '　タイマー稼働

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' After a start that set ImNo to 1 and already showed the first picture, normal ticks show
        ' steps 2 to 10, and the tick that makes it 11 ends the sequence.
        ImNo = ImNo + 1 'イメージｎｏ

        If ImNo > 10 Then
            Timer1.Enabled = False  'タイマー停止
            Pic1.Visible = False    ' PicBoxデザインモードに戻る
            Label2.Visible = True   'さて問題です
            ' DoEvents lets Label2 paint before Sleep blocks the UI thread for two seconds;
            ' without it the label would not be seen.
            Application.DoEvents() 'ラベルを表示
            System.Threading.Thread.Sleep(2000) '2秒停止
            Label2.Visible = False
            ' Each category owns a block of ten indices. For example, Cat = 3, Correct = 4 and
            ' Order(4) = 7 give 20 + 7 - 1 = 26, the seventh picture of the third block.
            PicNo = (Cat - 1) * 10 + Order(Correct) - 1
            Pic1.Image = Img.Images(PicNo) ' Picボックスにセットする
            Pic1.Visible = True
            btn1.Visible = True
            btn2.Visible = True
            btn3.Visible = True
            btn4.Visible = True
            btn5.Visible = True
            btn6.Visible = True
            btn7.Visible = True
            btn8.Visible = True
            btn9.Visible = True
            btn10.Visible = True
            Label1.Visible = True
            ' Restart stays disabled while the player answers. NextGame and the finale's replay
            ' enable it again.
            Button3.Enabled = False
        Else
            PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
            Pic1.Image = Img.Images(PicNo)
        End If

    End Sub

    ''' <summary>
    ''' With SW True, Pic1 is hidden and the ten answer boxes appear, which MakeQuestion loaded in
    ''' shown order, so the whole sequence is revealed. False reverses this.
    ''' </summary>
    Private Sub CorrectDisp(ByVal SW As Boolean)

        '正解発表ルーチンとデザインモードの表示非表示

        Pic1.Visible = Not SW '最初のイメージ表示オフ
        PicA1.Visible = SW
        PicA2.Visible = SW
        PicA3.Visible = SW
        PicA4.Visible = SW
        PicA5.Visible = SW
        PicA6.Visible = SW
        PicA7.Visible = SW
        PicA8.Visible = SW
        PicA9.Visible = SW
        PicA10.Visible = SW


    End Sub

    ''' <summary>
    ''' The first picture is put in Pic1 before the modal message box, so it is already showing, and
    ''' the timer starts only after OK is pressed.
    ''' </summary>
    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '　はじめます声かけして　勝ち1.　負け2　を0クリア　ラベル1表示
        Win = 0 '　勝ち変数な０クリア
        Lost = 0 '　負け変数を０クリアする()
        LBDisp()
        MakeQuestion() '問題作る
        ImNo = 1 '初期設定
        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
        Pic1.Image = Img.Images(PicNo)
        MsgBox("はじめます。準備は良いですか？", MsgBoxStyle.OkOnly, "形状記憶脳筋")
        Timer1.Enabled = True
    End Sub
    'ラベル１に表示用
    Private Sub LBDisp()
        ' For example, Win = 3 and Lost = 1 give "3勝 1敗".
        LB.Text = Win.ToString + "勝 " + Lost.ToString & "敗"
    End Sub
    'サブ　問題を作る
    Private Sub MakeQuestion()
        'カテゴリーを1-14の範囲でランダム作成 (Random.Nextは0～13の範囲の値)
        Dim Ran As New Random   'rndオブジェクト
        Dim i As Integer
        'カテゴリー雨生成　１から１４の間
        Cat = Ran.Next(0, 14) + 1
        'REN初期化
        For i = 1 To 10
            ' The clear is needed because the duplicate check scans all ten slots. A leftover
            ' value from the last round would block a draw, while zeros never match a drawn value
            ' of 1 to 10.
            Order(i) = 0
        Next
        '　表示順変数を設定 ランダム
        '　イメージの表示順として１−１０のイメージ番号をランダムにセットする。
        Dim j As Integer
        Dim CheckSW As Boolean
        For i = 1 To 10
L1:
            ' The loop draws again until it finds a value not yet placed, so Order ends as a
            ' permutation. For the last slot only one value is free, so each draw succeeds with
            ' chance 1/10.
            j = Ran.Next(0, 10) + 1
            CheckSW = False
            For k As Integer = 1 To 10
                If Order(k) = j Then
                    '同じのあり
                    CheckSW = True
                    Exit For
                End If
            Next
            If CheckSW Then
                GoTo L1
            Else

                Order(i) = j
            End If
        Next

        'ランダムな位置を格納する変数⇒　何番目に表示されたかな>ラベルに表示する
        Correct = Ran.Next(0, 10) + 1 '別の表示位置決定
        ' 表示非表示設定
        PicA1.Image = Img.Images((Cat - 1) * 10 + Order(1) - 1)
        PicA2.Image = Img.Images((Cat - 1) * 10 + Order(2) - 1)
        PicA3.Image = Img.Images((Cat - 1) * 10 + Order(3) - 1)
        PicA4.Image = Img.Images((Cat - 1) * 10 + Order(4) - 1)
        PicA5.Image = Img.Images((Cat - 1) * 10 + Order(5) - 1)
        PicA6.Image = Img.Images((Cat - 1) * 10 + Order(6) - 1)
        PicA7.Image = Img.Images((Cat - 1) * 10 + Order(7) - 1)
        PicA8.Image = Img.Images((Cat - 1) * 10 + Order(8) - 1)
        PicA9.Image = Img.Images((Cat - 1) * 10 + Order(9) - 1)
        PicA10.Image = Img.Images((Cat - 1) * 10 + Order(10) - 1)
        Pic1.Visible = True
        Label1.Visible = False
        PicA1.Visible = False
        PicA2.Visible = False
        PicA3.Visible = False
        PicA4.Visible = False
        PicA5.Visible = False
        PicA6.Visible = False
        PicA7.Visible = False
        PicA8.Visible = False
        PicA9.Visible = False
        PicA10.Visible = False
        btn1.Visible = False
        btn2.Visible = False
        btn3.Visible = False
        btn4.Visible = False
        btn5.Visible = False
        btn6.Visible = False
        btn7.Visible = False
        btn8.Visible = False
        btn9.Visible = False
        btn10.Visible = False
        Label5.Text = Correct.ToString
        Label5.Visible = False
    End Sub

    'やめるボタンが押された
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close() 'フォームを閉じる
    End Sub

    'もう一回最初から
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'タイマーを止めて　表示を消す　勝ち負けを0クリア　LB呼ぶ
        Timer1.Enabled = False  'タイマー停止
        ' Clearing the image and pausing for half a second gives a short blank before the new
        ' sequence starts.
        Pic1.Image = Nothing    '表示消す
        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
        Win = 0
        Lost = 0
        Label3.Visible = False
        Label4.Visible = False
        MakeQuestion()
        LBDisp()
        ImNo = 1
        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
        Pic1.Image = Img.Images(PicNo)
        Timer1.Enabled = True
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Each button passes its own position through the shared field Ans. The other nine
        ' handlers differ only in this number.
        Ans = 1 '回答変数に１をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ

    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Ans = 2 '回答変数に２をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Ans = 3 '回答変数に３をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Ans = 4 '回答変数に４をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ

    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Ans = 5 '回答変数に5をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ

    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Ans = 6 '回答変数に6をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Ans = 7 '回答変数に7をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ

    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Ans = 8 '回答変数に8をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ

    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Ans = 9 '回答変数に9をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ
    End Sub

    Private Sub btn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10.Click
        Ans = 10 '回答変数に10をセット　アンサープロセスにジャンプ
        AnsProcess() 'ジャンプ
    End Sub

    Private Sub AnsProcess()
        If Ans = Correct Then '転がってきた変数と一致判定
            Win = Win + 1
            Dim Per As Double
            ' Per counts all rounds, including this win, so it is at least 1. Because it is a
            ' Double, Win / Per is a fraction.
            Per = Win + Lost
            Label3.Visible = True 'ラベル3 表示
            Label1.Visible = False
            ' For example, Win = 10 and Lost = 4 give 10 / 14 ≈ 0.71, which reaches the finale.
            ' Lost = 5 gives 10 / 15 ≈ 0.67, which goes on to NextGame.
            If Win >= 10 And Win / Per >= 0.7 Then
                '10回以上正解かつ勝率70%以上の場合　フィナーレに行く
                'PicA1～10をビジブル　Pic1=Nothing : DoEvents　領域確保実施
                CorrectDisp(True)
                ' Blanking Pic1 and pumping messages lets the revealed answers paint before the
                ' sound and the modal box.
                Pic1.Image = Nothing : Application.DoEvents() '領域確保
                'コンプリート再生
                Dim sp As System.Media.SoundPlayer
                Dim strm As System.IO.Stream = My.Resources.complete
                sp = New System.Media.SoundPlayer(strm)
                sp.Play()
                sp.Dispose()
                ' Yes does the same reset as the restart button and starts a fresh question. No
                ' closes the form.
                If MsgBox("おめでとうございます。形状記憶超脳筋にも挑戦してください。" & vbCrLf & "形状記憶超脳筋のパスワードは「Namihei」です。もう一度やりますか？", MsgBoxStyle.YesNo, "形状記憶脳筋") = MsgBoxResult.Yes Then 'もう一度やりますか　はい
                    CorrectDisp(False)
                    Application.DoEvents()
                    Win = 0
                    Lost = 0
                    LBDisp()
                    Label3.Visible = False
                    Label4.Visible = False
                    MakeQuestion()
                    ImNo = 1
                    PicNo = (Cat - 1) * 10 + Order(ImNo) - 1
                    Pic1.Image = Img.Images(PicNo)
                    Button3.Enabled = True
                    Timer1.Enabled = True
                    Application.DoEvents()

                Else 'やめる
                    Me.Close()
                End If

            Else 'フィナーレ条件以外の正解
                'パターンB
                '正解ソング再生　ソングは各１回のみ
                '次のゲームへ
                Dim sp As System.Media.SoundPlayer
                Dim strm As System.IO.Stream = My.Resources.correct
                sp = New System.Media.SoundPlayer(strm)
                sp.Play()
                sp.Dispose()
                ' A correct answer short of the finale condition reveals the answers and moves to
                ' a new round.
                NextGame()
            End If
        Else
            'パターンNG
            'エラーソング再生　ソングは各１回のみ
            '次のゲームへ
            Lost = Lost + 1
            ' On a wrong answer Lost was already raised, so the score shown by NextGame includes
            ' this loss.
            Label4.Visible = True
            Label1.Visible = False
            Dim sp As System.Media.SoundPlayer
            Dim strm As System.IO.Stream = My.Resources._ERROR
            sp = New System.Media.SoundPlayer(strm)
            sp.Play()
            sp.Dispose()
            NextGame()
        End If
    End Sub

    ''' <summary>
    ''' Both non-finale branches of AnsProcess end here. It refreshes the score, reveals the answer
    ''' sequence for two seconds, hides it, builds a new question and restarts the timer from the
    ''' first picture.
    ''' </summary>
    Private Sub NextGame()
        LBDisp()
        CorrectDisp(True) '　正解表示
        Pic1.Image = Nothing '隙間を作る
        Application.DoEvents()
        ' Sleep blocks the UI thread, so the DoEvents before it is what makes the revealed answers
        ' visible.
        System.Threading.Thread.Sleep(2000) '2秒停止
        CorrectDisp(False)
        'エラーラベル！　非表示
        Label3.Visible = False '正解
        Label4.Visible = False　'エラー
        Application.DoEvents()
        MakeQuestion()
        ImNo = 1 'イメージＮＹ初期設定
        PicNo = (Cat - 1) * 10 + Order(ImNo) - 1　'　picｎｏ=　カテゴリーー1　＊10＋オーダー（イメージｎｏ）ー1
        Pic1.Image = Img.Images(PicNo) 'イメージ表示
        ' This enables restart again after Timer1_Tick disabled it for the answer phase.
        Button3.Enabled = True 'Button3.enableを有効にする
        Timer1.Enabled = True 'タイマー１をイネーブル
    End Sub

End Class
