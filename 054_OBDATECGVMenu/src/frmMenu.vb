Imports OBDATEC.FW.SystemInfo

''' <summary>
''' メニュー画面: one button per screen or tool, in groups by the ID prefix
''' (B 伝票, C 選択, I 照会, M マスタ, S システム・送受信).
''' </summary>
Public Class frmMenu

    ''' <summary>
    ''' The buttons appear inside each panel in the order of the AddMenuButton calls below. The
    ''' required-file check and the old-data deletion run after the buttons are built, and the menu
    ''' is shown only after this handler returns.
    ''' </summary>
    Private Sub frmMenu_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' 取引先パターンファイル取込 (011): its own ShowDialog() reads the settings and the imported list first.
        AddMenuButton(Flp_S, "取引先パターンファイル取込", Sub()
                                                              ' Using disposes the import dialog once its modal
                                                              ' ShowDialog returns. Each click creates a fresh
                                                              ' instance.
                                                              Using oForm As New lanrinia.jallator.agent.gui.frmGetParameterFile
                                                                  oForm.ShowDialog()
                                                              End Using
                                                          End Sub)
        ' The same B10100 screen class opens in two variants, chosen by the first constructor
        ' argument: "J" for the 単品 button and "D" for the ダラー button. Both open in Regist mode.
        AddMenuButton(Flp_B, "B10100 納品提案入力（単品）", Sub() OpenScreen(New OBDATEC.GV.B10100.frmMain("J", OBDATEC.GV.B10100.emSysInputMode.Regist)))
        AddMenuButton(Flp_B, "B10100 納品提案入力（ダラー）", Sub() OpenScreen(New OBDATEC.GV.B10100.frmMain("D", OBDATEC.GV.B10100.emSysInputMode.Regist)))
        AddMenuButton(Flp_B, "B10110 納品提案入力（複数店舗）", Sub() OpenScreen(New OBDATEC.GV.B10110.frmMain()))
        ' The CSV import is started through a class, not a form, so OpenScreen is not used. A new
        ' instance is created for each click and is not kept afterwards.
        AddMenuButton(Flp_B, "B10120 納品提案CSV取込", Sub() Call (New OBDATEC.GV.B10120.clsReplenishmentProposalCsv).CsImportCsvFiles())
        ' The five B20100 buttons differ only in the status value. The same number, 1 to 5, goes
        ' both to the constructor and to Statsu.
        AddMenuButton(Flp_B, "B20100 納品提案修正確定", Sub() OpenScreen(New OBDATEC.GV.B20100.frmMain(1) With {.Statsu = 1}))
        AddMenuButton(Flp_B, "B20100 納品提案済確認", Sub() OpenScreen(New OBDATEC.GV.B20100.frmMain(2) With {.Statsu = 2}))
        AddMenuButton(Flp_B, "B20100 受注確認/出荷確定", Sub() OpenScreen(New OBDATEC.GV.B20100.frmMain(3) With {.Statsu = 3}))
        AddMenuButton(Flp_B, "B20100 出荷済確認", Sub() OpenScreen(New OBDATEC.GV.B20100.frmMain(4) With {.Statsu = 4}))
        AddMenuButton(Flp_B, "B20100 検品受領済確認", Sub() OpenScreen(New OBDATEC.GV.B20100.frmMain(5) With {.Statsu = 5}))
        AddMenuButton(Flp_M, "M10100 商品登録", Sub() OpenScreen(New OBDATEC.GV.M10100.frmMain))
        AddMenuButton(Flp_M, "M10110 商品一覧", Sub() OpenScreen(New OBDATEC.GV.M10110.frmMain))
        AddMenuButton(Flp_M, "M20100 小売別商品登録", Sub() OpenScreen(New OBDATEC.GV.M20100.frmMain))
        AddMenuButton(Flp_M, "M20110 小売別商品修正", Sub() OpenScreen(New OBDATEC.GV.M20110.frmMain))
        AddMenuButton(Flp_M, "M20120 小売別商品確認", Sub() OpenScreen(New OBDATEC.GV.M20120.frmMain))
        ' SendCatalogItems takes no parameters, so it fits the Action that AddMenuButton expects.
        AddMenuButton(Flp_M, "M90100 商品マスタ確定送信", AddressOf SendCatalogItems)
        ' C10110 店舗選択: the stores of the first retailer; C10120 コピー店舗選択 (its caller, a 他店舗コピー button, is not in the code): an example copying from the first store's first 品別番号.
        AddMenuButton(Flp_C, "C10110 店舗選択", Sub()
                                                     Dim oDept As New OBDATEC.UserControll.dsDao.百貨店企業マスタDataTable
                                                     Call (New OBDATEC.UserControll.dsDaoTableAdapters.百貨店企業マスタTableAdapter).Fill(oDept)
                                                     Dim oForm As New OBDATEC.GV.C10110.frmMain
                                                     ' DeptCd is set only when the master has at least
                                                     ' one row, and then from the first row that Fill
                                                     ' returns. With an empty master the dialog still
                                                     ' opens, with DeptCd left unset.
                                                     If oDept.Rows.Count > 0 Then oForm.DeptCd = oDept(0).百貨店企業ＧＬＮ
                                                     oForm.ShowDialog()
                                                 End Sub)
        AddMenuButton(Flp_C, "C10120 コピー店舗選択（例）", Sub()
                                                            Dim oHin As New OBDATEC.UserControll.dsDao.品別番号マスタDataTable
                                                            Call (New OBDATEC.UserControll.dsDaoTableAdapters.品別番号マスタTableAdapter).Fill(oHin)
                                                            Dim oForm As New OBDATEC.GV.C10120.frmMain
                                                            ' The three keys are set together from the first
                                                            ' 品別番号マスタ row. If the table has no rows, the dialog
                                                            ' opens with none of them set.
                                                            If oHin.Rows.Count > 0 Then
                                                                oForm.Dept = oHin(0).百貨店企業ＧＬＮ
                                                                oForm.Ten = oHin(0).百貨店店舗ＧＬＮ
                                                                oForm.HinbetsuNo = oHin(0).品別番号
                                                            End If
                                                            oForm.ShowDialog()
                                                        End Sub)
        AddMenuButton(Flp_M, "M30100 カラーマスタ照会/登録", Sub() OpenScreen(New OBDATEC.GV.M30100.frmMain))
        AddMenuButton(Flp_M, "M30110 サイズマスタ照会/登録", Sub() OpenScreen(New OBDATEC.GV.M30110.frmMain))
        AddMenuButton(Flp_M, "M40100 各種マスタ取込", Sub() OpenScreen(New OBDATEC.GV.M40100.frmMain))
        AddMenuButton(Flp_I, "I30100 単品別日別売上照会", Sub() OpenScreen(New OBDATEC.GV.I30100.frmMain))
        AddMenuButton(Flp_I, "I30110 売上商品別集計照会", Sub() OpenScreen(New OBDATEC.GV.I30110.frmMain))
        AddMenuButton(Flp_I, "I30120 売上レシート明細照会", Sub() OpenScreen(New OBDATEC.GV.I30120.frmMain))
        AddMenuButton(Flp_I, "I40100 ギフト出荷照会", Sub() OpenScreen(New OBDATEC.GV.I40100.frmMain))
        AddMenuButton(Flp_I, "I50100 店頭在庫照会", Sub() OpenScreen(New OBDATEC.GV.I50100.frmMain))
        AddMenuButton(Flp_I, "I10100 仕入計上照会", Sub() OpenScreen(New OBDATEC.GV.I10100.frmMain))
        AddMenuButton(Flp_I, "I20100 支払案内照会", Sub() OpenScreen(New OBDATEC.GV.I20100.frmMain))
        AddMenuButton(Flp_S, "S10100 環境設定", Sub() OpenScreen(New OBDATEC.GV.S10100.frmMain))
        AddMenuButton(Flp_S, "S20100 店舗情報登録", Sub() OpenScreen(New OBDATEC.GV.S20100.frmMain))
        AddMenuButton(Flp_S, "S20110 品別番号登録", Sub() OpenScreen(New OBDATEC.GV.S20110.frmMain))
        AddMenuButton(Flp_S, "S20130 店出場所登録", Sub() OpenScreen(New OBDATEC.GV.S20130.frmMain))
        AddMenuButton(Flp_S, "S20160 販売場所登録", Sub() OpenScreen(New OBDATEC.GV.S20160.frmMain))
        AddMenuButton(Flp_S, "S20140 百貨店商品コード登録", Sub() OpenScreen(New OBDATEC.GV.S20140.frmMain))
        AddMenuButton(Flp_S, "S20150 取引条件登録", Sub() OpenScreen(New OBDATEC.GV.S20150.frmMain))
        AddMenuButton(Flp_S, "S80110 パターンファイル取込", Sub() OpenScreen(New OBDATEC.GV.S80110.frmMain))
        AddMenuButton(Flp_S, "S80100 送受信状況", Sub() OpenScreen(New OBDATEC.GV.S80100.frmMain))
        ' CheckFiles must run before IsAllFileExists and NotFoundFileNm are read. A missing file
        ' only produces the message, and loading goes on.
        Dim oChecker As New clsMustFileChecker
        oChecker.CheckFiles()
        If Not oChecker.IsAllFileExists Then
            MessageBox.Show(clsErrorMessage.rE2038 & oChecker.NotFoundFileNm, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' 期限切れデータ削除 (S80130), at most once a day. It takes LogDir from the current folder: the program
        ' folder, as the logger does.
        Environment.CurrentDirectory = Application.StartupPath
        ' Exec runs on the UI thread during Load, so the menu waits for it to finish.
        OBDATEC.GV.S80130.DataDelete.Exec()
    End Sub

    ''' <summary>Adds one menu button that opens a screen or runs a tool.</summary>
    Private Sub AddMenuButton(ByVal poGroup As FlowLayoutPanel, ByVal psCaption As String, ByVal poOpen As Action)
        ' Every button gets the same fixed 230×36 size and the same stretched blue background.
        Dim oBtn As New Button With {.Text = psCaption, .Size = New Size(230, 36), .BackgroundImage = My.Resources.btn_Blue, .BackgroundImageLayout = ImageLayout.Stretch}
        ' The lambda captures this call's poOpen, so each button runs its own action. The Click
        ' arguments are dropped through a relaxed delegate conversion.
        AddHandler oBtn.Click, Sub() poOpen()
        poGroup.Controls.Add(oBtn)
    End Sub

    ''' <summary>
    ''' M90100 商品マスタ確定送信: the retailer is chosen on a plain screen with the 小売 combo (the screen closes with
    ''' rC1008 while no company is entered); the supplier is the first 企業情報マスタ row, as B20100 takes it.
    ''' </summary>
    Private Sub SendCatalogItems()
        ' The temporary dialog is built on frmBase. Disposing it at the end of Using also disposes
        ' the combo box and button added to it.
        Using oForm As New OBDATEC.FW.frmBase.frmBase With {.Text = "M90100 商品マスタ確定送信", .ClientSize = New Size(300, 90)}
            Dim oCmb As New OBDATEC.UserControll.Cmb_Company With {.Location = New Point(12, 12), .Width = 276}
            ' Setting DialogResult on the button makes a click close the modal dialog with OK.
            ' Closing the window in any other way gives a result other than OK, so nothing is
            ' sent.
            Dim oBtn As New Button With {.Text = "確定送信", .Location = New Point(198, 48), .Size = New Size(90, 30), .DialogResult = DialogResult.OK}
            oForm.Controls.AddRange({oCmb, oBtn})
            ' Sending needs both OK and a selected company. VB treats a Nothing string as equal to
            ' "", so an unset or empty GLN skips the send without any message.
            If oForm.ShowDialog(Me) = DialogResult.OK AndAlso oCmb.SelectedDeptGLN <> "" Then
                ' The supplier GLN is read from the first row of the 仕入企業 table, so that table
                ' must hold at least one row.
                OBDATEC.GV.M90100.CatalogItemSend.Kakutei(New clsSystemStructure.商品マスタ確定送信 With {.百貨店企業ＧＬＮ = oCmb.SelectedDeptGLN, .仕入企業ＧＬＮ = clsAppConfig.Get仕入企業テーブル().Rows(0)("仕入企業ＧＬＮ").ToString})
            End If
        End Using
    End Sub

    ''' <summary>Opens a screen modally and disposes it when it closes.</summary>
    Private Sub OpenScreen(ByVal poForm As Form)
        ' Every menu lambda passes a newly constructed form. Disposing it after ShowDialog means
        ' no screen state carries over from one opening to the next.
        Using poForm
            poForm.ShowDialog(Me)
        End Using
    End Sub

End Class
