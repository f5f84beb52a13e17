Imports System.IO
Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.MVCCommon
Imports Xunit

<Collection("WinForms")>
Public Class frmBaseTest

    ''' <summary>A screen as the parts write them: its own close check and one named input.</summary>
    Private Class TestScreen
        Inherits frmBase

        ''' <summary>
        ''' The answer the overridden close check returns, plus a count of how often the base asked
        ''' for it.
        ''' </summary>
        Public CloseAnswer As DialogResult = DialogResult.OK
        Public CloseAsked As Integer = 0
        Public ReadOnly Txt_Target As New TextBox With {.Name = "Txt_Target"}
        Public ReadOnly Txt_Other As New TextBox With {.Name = "Txt_Other"}

        Public Sub New(ByVal psTitle As String)
            MyBase.New()
            Me.Controls.Add(Txt_Target)
            Me.Controls.Add(Txt_Other)
            ' Turns off the base's start check of 企業情報マスタ, so these screens open on an empty
            ' database; CheckingScreen leaves it on.
            Me.mIsCheckKigyoMst = False
            setTitle(psTitle)
        End Sub

        Protected Overrides Function CsCheckCloseBtn() As DialogResult
            CloseAsked += 1
            Return CloseAnswer
        End Function

        ''' <summary>
        ''' Goes through the base's close button, so its click handling (including CsCheckCloseBtn)
        ''' runs.
        ''' </summary>
        Public Sub ClickClose()
            Btn_Close.PerformClick()
        End Sub
    End Class

    <Fact>
    Public Sub CloseButtonClosesOnlyWhenTheCheckSaysOK()
        Using oForm As New TestScreen("閉じる確認テスト")
            oForm.Show()
            oForm.CloseAnswer = DialogResult.Cancel
            ' Cancel leaves the form open; with OK the form closes and, being shown modelessly, is
            ' disposed.
            oForm.ClickClose()
            Assert.Equal(1, oForm.CloseAsked)
            Assert.True(oForm.Visible)

            oForm.CloseAnswer = DialogResult.OK
            oForm.ClickClose()
            Assert.Equal(2, oForm.CloseAsked)
            Assert.True(oForm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ModelMessagesShowUnderTheTitleFocusTheTargetAndDecideTheResult()
        ' The answerer matches boxes by caption, so it must be given the screen's title.
        Const TITLE As String = "モデルメッセージテスト"
        Using oForm As New TestScreen(TITLE)
            oForm.Show()
            Dim oModel As New clsBaseModel

            ' No message: OK without a box.
            Using oBoxes As New MessageBoxAnswerer(TITLE)
                Assert.Equal(DialogResult.OK, oForm.CsShowModelMsg(oModel))
                Assert.Empty(oBoxes.Texts)
            End Using

            ' An error stops the caller (not OK) and puts the cursor on the named control.
            oForm.Txt_Other.Focus()
            ' Focus is moved away first so the assert shows that the error put the cursor back on
            ' Txt_Target.
            oModel.SetErrObj("Txt_Target", "rE1016：必須入力項目に入力されていません。")
            Using oBoxes As New MessageBoxAnswerer(TITLE, DialogResult.OK)
                Assert.NotEqual(DialogResult.OK, oForm.CsShowModelMsg(oModel))
                Assert.Equal({"rE1016：必須入力項目に入力されていません。"}, oBoxes.Texts)
            End Using
            Assert.Same(oForm.Txt_Target, oForm.ActiveControl)

            ' A question hands back the user's answer.
            oModel.SetErrObj(String.Empty, "rQ1013：変更内容が確定されていません。終了してもよろしいですか？")
            ' The same question is shown twice; the queued answers OK and then Cancel come back as
            ' the two results.
            Using oBoxes As New MessageBoxAnswerer(TITLE, DialogResult.OK, DialogResult.Cancel)
                Assert.Equal(DialogResult.OK, oForm.CsShowModelMsg(oModel))
                Assert.Equal(DialogResult.Cancel, oForm.CsShowModelMsg(oModel))
                Assert.Equal(2, oBoxes.Texts.Count)
            End Using

            ' After InitModelMsg the model is clean again.
            oModel.InitModelMsg()
            ' InitModelMsg returns ModelStatus to -1, after which no box is shown.
            Assert.Equal(-1, oModel.ModelStatus)
            Assert.Equal(DialogResult.OK, oForm.CsShowModelMsg(oModel))
        End Using
    End Sub

    <Fact>
    Public Sub OpenWindowReturnsOnlyAfterTheOpenedScreenCloses()
        Using oForm As New TestScreen("親画面")
            oForm.Show()
            Dim oChild As New TestScreen("子画面")
            Dim bShown As Boolean = False
            ' The child closes itself once it is shown; CsOpenWindow only returns after that, so
            ' bShown is already True and the child is disposed.
            AddHandler oChild.Shown, Sub()
                                         bShown = True
                                         oChild.ClickClose()
                                     End Sub
            oForm.CsOpenWindow(oChild)
            Assert.True(bShown)
            Assert.True(oChild.IsDisposed)
        End Using
    End Sub

    ''' <summary>A screen that keeps the base's start check of 企業情報マスタ.</summary>
    Private Class CheckingScreen
        Inherits frmBase
        Public Loaded As Boolean = False
        Public Sub New(ByVal psTitle As String)
            MyBase.New()
            setTitle(psTitle)
            ' Loaded tells whether the form got as far as Load; closing on Shown lets CsOpenWindow
            ' return.
            AddHandler Me.Load, Sub() Loaded = True
            AddHandler Me.Shown, Sub() Me.Close()
        End Sub
    End Class

    <Fact>
    Public Sub ScreenDoesNotOpenUntilTheCompanyIsRegistered()
        Const TITLE As String = "企業情報確認テスト"
        ' This test resets the database itself because the class has no constructor doing it.
        TestDb.Fresh()
        Using oParent As New TestScreen("親画面")
            oParent.Show()

            ' With no company row, the screen shows rC1008 and never loads.
            Dim oFirst As New CheckingScreen(TITLE)
            Using oBoxes As New MessageBoxAnswerer(TITLE, DialogResult.OK)
                oParent.CsOpenWindow(oFirst)
                Assert.Equal({OBDATEC.FW.SystemInfo.clsWarningMessage.rC1008}, oBoxes.Texts)
            End Using
            Assert.False(oFirst.Loaded)

            ' Once a company row exists, the second screen opens without any box and loads.
            TestDb.Execute("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 仕入企業事業所ＧＬＮ, 仕入企業名称) VALUES (?, ?, ?)", "4500000000001", "4500000000002", "テスト商事")
            Dim oSecond As New CheckingScreen(TITLE)
            Using oBoxes As New MessageBoxAnswerer(TITLE)
                oParent.CsOpenWindow(oSecond)
                Assert.Empty(oBoxes.Texts)
            End Using
            Assert.True(oSecond.Loaded)
        End Using
    End Sub


    <Fact>
    Public Sub ButtonPushIsLoggedWithTheScreenTitle()
        Using oForm As New TestScreen("ボタンログテスト")
            Dim oBtn As New Button With {.Text = "検索"}
            oForm.WriteBtnPushLog(oBtn, False)
            ' The log is read from the day's OnlineLog file, and its last line must hold both the
            ' title and the button text in 【】.
            Dim strFile As String = Path.Combine(OBDATEC.FW.Logger.clsLogWriter.LogDirectory(), "OnlineLog_" & DateTime.Now.ToString("yyyyMMdd") & ".log")
            Dim strLast As String = File.ReadAllLines(strFile).Last()
            Assert.Contains("ボタンログテスト", strLast)
            Assert.Contains("【検索】", strLast)
        End Using
    End Sub

End Class
