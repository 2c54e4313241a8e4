''' <summary>
''' One test a job of frmTest, driven through its own timer, buttons and message boxes.
''' </summary>
Public Class frmTestTests
    Implements IDisposable

    ''' <summary>
    ''' Instance members of both visibilities, so reflection reaches the form's private fields as
    ''' well as its controls.
    ''' </summary>
    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Private ReadOnly Form As frmTest
    ''' <summary>
    ''' Runs on the UI thread, so it keeps ticking inside any modal loop and can answer a box that
    ''' would otherwise block the test.
    ''' </summary>
    Private ReadOnly Answerer As New Timer With {.Interval = 100}
    Private BoxAnswer As DialogResult = DialogResult.OK  'どのボタンで答えるか
    Private Boxes As Integer    '答えたメッセージボックスの数

    ' Shows the form, as the program does, and answers its opening box.
    Public Sub New()
        ' The handler and start must come before Show, or the box opened while the form is shown
        ' would never be answered and the constructor would hang.
        AddHandler Answerer.Tick, AddressOf AnswerBox
        Answerer.Start()
        Form = New frmTest
        Form.Show()
        Assert.Equal(1, Boxes)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        ' Some tests close the form themselves, so it is disposed only if still alive.
        If Not Form.IsDisposed Then Form.Dispose()
    End Sub

    Private Sub AnswerBox(ByVal sender As Object, ByVal e As EventArgs)
        ' Only the first modal form is answered per tick; setting its DialogResult closes it, and
        ' each answer adds one to the count the tests check.
        For Each f As Form In Application.OpenForms
            If f.Modal Then
                Boxes = Boxes + 1
                f.DialogResult = BoxAnswer
                Exit For
            End If
        Next
    End Sub

    Private Function Field(ByVal name As String) As Object
        Return GetType(frmTest).GetField(name, Flags).GetValue(Form)
    End Function

    Private Sub SetField(ByVal name As String, ByVal value As Object)
        GetType(frmTest).GetField(name, Flags).SetValue(Form, value)
    End Sub

    Private Function Ctl(ByVal name As String) As Object
        ' Controls are read as properties, since Visual Basic exposes WithEvents fields that way.
        Return GetType(frmTest).GetProperty(name, Flags).GetValue(Form)
    End Function

    Private Sub PumpUntil(ByVal done As Func(Of Boolean), ByVal seconds As Integer)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        ' DoEvents lets the form's own timer tick; after the deadline the loop stops and the
        ' assert below fails the test instead of hanging it.
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            System.Threading.Thread.Sleep(20)
        Loop
        Assert.True(done())
    End Sub

    ' Skips to the last picture, so the next tick of the form's timer asks the question.
    Private Sub AskQuestion()
        ' With the picture number at 10, the following tick asks the question, and a stopped
        ' Timer1 marks that the question is up.
        SetField("ImNo", 10)
        PumpUntil(Function() Not CType(Ctl("Timer1"), Timer).Enabled, 10)
    End Sub

    Private Sub Click(ByVal number As Integer)
        CType(Ctl("btn" & number), Button).PerformClick()
    End Sub

    Private Function WrongAnswer() As Integer
        ' Always gives a button from 1 to 10 other than the right one: Correct 3 gives 4, Correct
        ' 10 gives 1.
        Return CInt(Field("Correct")) Mod 10 + 1
    End Function

    ' A new round: the first picture up, the buttons hidden and the timer running.
    Private Sub AssertNewRound()
        Assert.Equal(1, CInt(Field("ImNo")))
        Assert.True(CType(Ctl("Timer1"), Timer).Enabled)
        Assert.False(CType(Ctl("btn1"), Button).Visible)
        Assert.True(CType(Ctl("Button3"), Button).Enabled)
    End Sub

    Private Function Count() As String
        Return CType(Ctl("LB"), Label).Text
    End Function

    <Fact>
    Public Sub StartMakesFrmTestTheMainForm()
        ' True allows a non-public constructor; calling OnCreateMainForm directly checks the main
        ' form without running the application.
        Dim app As Object = Activator.CreateInstance(GetType(frmTest).Assembly.GetType("形状記憶脳筋.My.MyApplication"), True)
        app.GetType().GetMethod("OnCreateMainForm", Flags).Invoke(app, Nothing)
        Assert.IsType(Of frmTest)(app.GetType().GetProperty("MainForm", Flags).GetValue(app))
    End Sub

    <Fact>
    Public Sub SlideshowWalksTenPicturesThenAsks()
        Dim pic As PictureBox = Ctl("Pic1")
        Dim shown As Object = pic.Image
        Dim changes As Integer = 0
        ' Counts each time the image reference changes until Timer1 stops.
        PumpUntil(Function()
                      If pic.Image IsNot shown Then changes = changes + 1 : shown = pic.Image
                      Return Not CType(Ctl("Timer1"), Timer).Enabled
                  End Function, 30)
        ' Nine ticks show pictures 2 to 10 and the eleventh the question picture.
        Assert.Equal(10, changes)
        For i As Integer = 1 To 10
            Assert.True(CType(Ctl("btn" & i), Button).Visible)
        Next
        Assert.True(CType(Ctl("Label1"), Label).Visible)
        Assert.False(CType(Ctl("Button3"), Button).Enabled)

        Dim order As Integer() = Field("Order")
        ' Entry 0 is skipped; the other ten, sorted, must be exactly 1 to 10, so they form a
        ' shuffle of the buttons.
        Assert.Equal(Enumerable.Range(1, 10), order.Skip(1).OrderBy(Function(n) n))
        Assert.InRange(CInt(Field("Cat")), 1, 14)
        Assert.InRange(CInt(Field("Correct")), 1, 10)
        ' The right answer is shown as text in Label5.
        Assert.Equal(Field("Correct").ToString, CType(Ctl("Label5"), Label).Text)
    End Sub

    <Fact>
    Public Sub RightAnswerCountsAWin()
        AskQuestion()
        Click(Field("Correct"))
        Assert.Equal("1勝 0敗", Count())
        AssertNewRound()
    End Sub

    <Fact>
    Public Sub WrongAnswerCountsALoss()
        AskQuestion()
        Click(WrongAnswer())
        Assert.Equal("0勝 1敗", Count())
        AssertNewRound()
    End Sub

    <Fact>
    Public Sub FinaleNeedsTenWinsAtSeventyPercent()
        ' 10 wins with 5 losses is 0.67: play goes on.
        SetField("Win", 9) : SetField("Lost", 5)
        ' Win starts at 9, so one right answer brings it to 10.
        AskQuestion()
        Click(Field("Correct"))
        ' Still one box, the opening one: no finale was shown.
        Assert.Equal(1, Boxes)
        Assert.Equal("10勝 5敗", Count())

        ' 10 wins with 4 losses is 0.71: the finale, and Yes plays again from zero.
        BoxAnswer = DialogResult.Yes
        SetField("Win", 9) : SetField("Lost", 4)
        AskQuestion()
        Click(Field("Correct"))
        ' The finale added a second box, answered Yes.
        Assert.Equal(2, Boxes)
        Assert.Equal("0勝 0敗", Count())
        AssertNewRound()

        ' 10 wins with no loss: the finale, and No closes the form.
        BoxAnswer = DialogResult.No
        SetField("Win", 9) : SetField("Lost", 0)
        AskQuestion()
        Click(Field("Correct"))
        Assert.Equal(3, Boxes)
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RestartAfterALossStartsFromZero()
        AskQuestion()
        Click(WrongAnswer())
        ' Button3 restarts play, and both result labels are hidden again.
        CType(Ctl("Button3"), Button).PerformClick()
        Assert.Equal("0勝 0敗", Count())
        Assert.True(CType(Ctl("Timer1"), Timer).Enabled)
        Assert.False(CType(Ctl("Label3"), Label).Visible)
        Assert.False(CType(Ctl("Label4"), Label).Visible)
    End Sub

    <Fact>
    Public Sub QuitClosesTheForm()
        ' btnReturn quits, which disposes the form.
        CType(Ctl("btnReturn"), Button).PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

End Class
