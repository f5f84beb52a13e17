' Edits option values for one 取引先型番 and department-store company in the shared model's
' CatalogKigyo table. The caller sets Model, SelectedKataban and SelectedTaxKbn before the form
' loads, because Load calls PsViewModelData, which reads all three to fill the controls and then
' snapshots the textbox texts. The decision button runs PfCheck, writes the controls back through
' PfSetData, sets IsOk, and compares a second textbox snapshot with the first to set
' moModel.bIsKataOptChanged before closing.
Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.CustomException
Imports OBDATEC.FW.CommonProc
''' <summary>
''' 型番オプション画面
''' </summary>
''' <remarks></remarks>
Public Class frmKataOp
    Inherits frmDialogBase
#Region "プロパティ"
    ''' <summary>
    ''' モデル
    ''' </summary>
    ''' <remarks></remarks>
    Private moModel As clsMainModel = Nothing
    ''' <summary>
    ''' モデルプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Model() As clsMainModel
        Get
            Return Me.moModel
        End Get
        Set(ByVal value As clsMainModel)
            Me.moModel = value
        End Set
    End Property
    ''' <summary>
    ''' 選択行の型番保管
    ''' </summary>
    ''' <remarks></remarks>
    Private mSelectedKataban As String = String.Empty
    ''' <summary>
    ''' 選択行の型番保管
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SelectedKataban() As String
        Get
            Return Me.mSelectedKataban
        End Get
        Set(ByVal Value As String)
            Me.mSelectedKataban = Value
        End Set
    End Property
    ''' <summary>
    ''' 選択行の課税区分保管
    ''' </summary>
    ''' <remarks></remarks>
    Private mSelectedTaxKbn As String = String.Empty
    ''' <summary>
    ''' 選択行の課税区分保管
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SelectedTaxKbn() As String
        Get
            Return Me.mSelectedTaxKbn
        End Get
        Set(ByVal Value As String)
            Me.mSelectedTaxKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' OKボタンを押されたフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private mbIsOK As Boolean = False
    ''' <summary>
    ''' OKボタンを押されたフラグ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsOk() As Boolean
        Get
            Return Me.mbIsOK
        End Get
    End Property
#End Region
#Region "コントロール比較用リスト"
    ''' <summary>
    ''' 前のコントロール値をリストで保管する
    ''' </summary>
    ''' <remarks></remarks>
    Private lstControlBefore As List(Of String)
    ''' <summary>
    ''' 後のコントロール値をリストで保管する
    ''' </summary>
    ''' <remarks></remarks>
    Private lstControlAfter As List(Of String)
#End Region
#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        lstControlBefore = New List(Of String)
        lstControlAfter = New List(Of String)
    End Sub
#End Region
#Region "画面表示処理"
    ''' <summary>
    ''' 画面表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PsViewModelData()
        ' Every input is cleared first, so a kataban with no matching row opens with blank fields
        ' and no price-tag selection.
        Lbl_KatabanDisp.Text = Me.mSelectedKataban
        Lbl_KouriDisp.Text = Me.moModel.DepartCd_disp + " " + Me.moModel.DepartN
        Txt_StyleGentanka.Text = String.Empty
        Txt_StyleMokuhyo.Text = String.Empty
        Txt_ToukatuJoken.Text = String.Empty
        Txt_BuyerCd.Text = String.Empty
        Cmb_NehudaSyubetsu.SelectedIndex = -1

        ' The match here uses 取引先型番 alone and the first matching row wins (Exit For), while
        ' PfSetData looks rows up by both 取引先型番 and DepartCd.
        If moModel.CatalogKigyo.Rows.Count > 0 Then
            For Each llpobjRow As dsSyohinMstDao.商品マスタ_カタログ_企業別Row In moModel.CatalogKigyo.Rows
                If llpobjRow.取引先型番 = Me.mSelectedKataban Then

                    '課税区分の無し有りでスタイル原単価に表示する項目が異なる。
                    Select Case Me.mSelectedTaxKbn
                        ' Tax codes "1", "3" and "4" show the tax-excluded cost and "2" shows the
                        ' tax-included one; any other code leaves Txt_StyleGentanka blank.
                        Case "1", "3", "4"
                            If llpobjRow.Isスタイル原単価税抜Null = False Then
                                Txt_StyleGentanka.Text = llpobjRow.スタイル原単価税抜.ToString()
                            End If
                        Case "2"
                            If llpobjRow.Isスタイル原単価税込Null = False Then
                                Txt_StyleGentanka.Text = llpobjRow.スタイル原単価税込.ToString()
                            End If
                    End Select

                    If llpobjRow.Isスタイル別目標消化率Null = False Then
                        Txt_StyleMokuhyo.Text = llpobjRow.スタイル別目標消化率.ToString()
                    End If
                    If llpobjRow.Is統括条件コードNull = False Then
                        Txt_ToukatuJoken.Text = llpobjRow.統括条件コード
                    End If
                    If llpobjRow.IsバイヤーコードNull = False Then
                        Txt_BuyerCd.Text = llpobjRow.バイヤーコード
                    End If

                    If llpobjRow.Is値札種別Null = False Then
                        ' SelectedValue picks the combo item whose value equals the stored 値札種別.
                        Cmb_NehudaSyubetsu.SelectedValue = llpobjRow.値札種別
                    Else
                        Cmb_NehudaSyubetsu.SelectedIndex = -1
                    End If
                    Exit For
                End If
            Next
        End If

        ' The snapshot is taken after the fields are filled, so the later comparison only detects
        ' edits made by the user.
        lstControlBefore.Clear()
        Call AddControlTextList(Me, lstControlBefore)
    End Sub
#End Region
#Region "データセット"
    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub PfSetData()
        Dim llpobjRowReturn As dsSyohinMstDao.商品マスタ_カタログ_企業別Row = Nothing
        Dim llpobjRowKigyo As dsSyohinMstDao.商品マスタ_カタログ_企業別Row = Nothing

        ' Nothing means no row exists yet for this kataban and company, so a new row is built;
        ' otherwise the found row is edited.
        llpobjRowKigyo = moModel.CatalogKigyo.FindBy取引先型番百貨店企業ＧＬＮ(SelectedKataban, moModel.DepartCd)
        If llpobjRowKigyo Is Nothing Then
            llpobjRowReturn = moModel.CatalogKigyo.New商品マスタ_カタログ_企業別Row()
            llpobjRowReturn.取引先型番 = Me.mSelectedKataban
            llpobjRowReturn.百貨店企業ＧＬＮ = Me.moModel.DepartCd
            ' Blank text leaves the column unset on the new row, and only the price column chosen
            ' by the tax code is written.
            If String.IsNullOrEmpty(Txt_StyleGentanka.Text) = False Then
                Select Case Me.mSelectedTaxKbn
                    Case "1", "3", "4"
                        ' Decimal.Parse throws on text it cannot read. The exception reaches the
                        ' Catch in Btn_Decision_Click, which shows it, and the form stays open.
                        llpobjRowReturn.スタイル原単価税抜 = Decimal.Parse(Txt_StyleGentanka.Text)
                    Case "2"
                        llpobjRowReturn.スタイル原単価税込 = Decimal.Parse(Txt_StyleGentanka.Text)
                End Select
            End If
            If String.IsNullOrEmpty(Txt_StyleMokuhyo.Text) = False Then
                llpobjRowReturn.スタイル別目標消化率 = Decimal.Parse(Txt_StyleMokuhyo.Text)
            End If
            llpobjRowReturn.統括条件コード = Txt_ToukatuJoken.Text
            llpobjRowReturn.バイヤーコード = Txt_BuyerCd.Text
            ' Index 0 and -1 both count as no selection, so the first combo item is never stored
            ' as a price-tag type.
            If Cmb_NehudaSyubetsu.SelectedIndex > 0 Then
                llpobjRowReturn.値札種別 = Cmb_NehudaSyubetsu.SelectedValue.ToString()
            End If

            moModel.CatalogKigyo.Add商品マスタ_カタログ_企業別Row(llpobjRowReturn)
        Else
            ' The row is removed, edited and added back. Removing a row detaches it, so the
            ' re-added row carries the Added state rather than Modified.
            moModel.CatalogKigyo.Remove商品マスタ_カタログ_企業別Row(llpobjRowKigyo)
            llpobjRowKigyo.取引先型番 = Me.mSelectedKataban
            llpobjRowKigyo.百貨店企業ＧＬＮ = Me.moModel.DepartCd
            If String.IsNullOrEmpty(Txt_StyleGentanka.Text) = False Then
                Select Case Me.mSelectedTaxKbn
                    Case "1", "3", "4"
                        llpobjRowKigyo.スタイル原単価税抜 = Decimal.Parse(Txt_StyleGentanka.Text)
                    Case "2"
                        llpobjRowKigyo.スタイル原単価税込 = Decimal.Parse(Txt_StyleGentanka.Text)
                End Select
            Else
                ' Blank text nulls only the price column for the current tax code. The other price
                ' column keeps whatever it held.
                Select Case Me.mSelectedTaxKbn
                    Case "1", "3", "4"
                        llpobjRowKigyo.Setスタイル原単価税抜Null()
                    Case "2"
                        llpobjRowKigyo.Setスタイル原単価税込Null()
                End Select
            End If
            If String.IsNullOrEmpty(Txt_StyleMokuhyo.Text) = False Then
                llpobjRowKigyo.スタイル別目標消化率 = Decimal.Parse(Txt_StyleMokuhyo.Text)
            Else
                llpobjRowKigyo.Setスタイル別目標消化率Null()
            End If
            llpobjRowKigyo.統括条件コード = Txt_ToukatuJoken.Text
            llpobjRowKigyo.バイヤーコード = Txt_BuyerCd.Text
            ' Unlike the new-row branch, an existing row has its price-tag type cleared when
            ' nothing past index 0 is selected.
            If Cmb_NehudaSyubetsu.SelectedIndex > 0 Then
                llpobjRowKigyo.値札種別 = Cmb_NehudaSyubetsu.SelectedValue.ToString()
            Else
                llpobjRowKigyo.Set値札種別Null()
            End If
            llpobjRowKigyo.統括条件コード = Txt_ToukatuJoken.Text

            moModel.CatalogKigyo.Add商品マスタ_カタログ_企業別Row(llpobjRowKigyo)
        End If

    End Sub
#End Region
#Region "ロード処理"
    ''' <summary>
    ''' ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmKataOp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The title is set before PsViewModelData, so a failure while filling the controls
            ' still leaves the titled form showing the error.
            Call Me.setTitle("型番オプション")

            Call PsViewModelData()

            ' IsOk is reset on load, so closing without the decision button reports False to the
            ' caller.
            Me.mbIsOK = False
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region
#Region "確定ボタン押下処理"
    ''' <summary>
    ''' 確定押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Decision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click
        Try
            'チェック
            If Me.PfCheck() = False Then
                ' On a failed check the form stays open; PfCheckNarrowNum has already shown the
                ' message and focused the field.
                Exit Sub
            End If

            'データセット
            Me.PfSetData()
            ' IsOk is set only after PfSetData succeeds. If parsing throws, the flag stays False.
            Me.mbIsOK = True

            ' PfSetData does not change any control text, so this second snapshot differs from the
            ' first only where the user edited a textbox.
            lstControlAfter.Clear()
            Call AddControlTextList(Me, lstControlAfter)

            'コントロール比較によるコントロール値が変更されたことを記録する
            For i As Integer = 0 To lstControlBefore.Count - 1
                If lstControlBefore(i) <> lstControlAfter(i) Then
                    Me.moModel.bIsKataOptChanged = True
                    Exit For
                End If
            Next

            ' The form closes only on success; exceptions skip Close and are shown instead.
            Me.Close()
        Catch ex As Exception
            Me.CsShowExceptionMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' TextBoxの値をリストに追加
    ''' </summary>
    ''' <param name="pCtrl">コントロール</param>
    ''' <param name="pDict">登録先リスト</param>
    ''' <remarks></remarks>
    Private Sub AddControlTextList(ByVal pCtrl As Control, ByRef pDict As List(Of String))
        ' Only direct children of pCtrl are visited, so textboxes placed inside panels or group
        ' boxes are not collected. The list order follows the Controls collection order.
        For Each obj As Control In pCtrl.Controls
            If TypeOf obj Is TextBox Then
                pDict.Add(obj.Text)
            End If
        Next
    End Sub

#End Region
#Region "チェック処理"
    ''' <summary>
    ''' チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfCheck() As Boolean
        '半角数字チェック
        If Me.PfCheckNarrowNum(Txt_StyleGentanka) = False Then
            Return False
        End If
        If Me.PfCheckNarrowNum(Txt_StyleMokuhyo) = False Then
            Return False
        End If
        If Me.PfCheckNarrowNum(Txt_BuyerCd) = False Then
            Return False
        End If
        If Me.PfCheckNarrowNum(Txt_ToukatuJoken) = False Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 半角数字チェック
    ''' </summary>
    ''' <param name="pControl">チェックコントロール</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PfCheckNarrowNum(ByVal pControl As Control) As Boolean

        ' Empty text passes, so all four fields may be left blank; PfSetData then stores nulls or
        ' leaves the columns unset.
        If String.IsNullOrEmpty(pControl.Text) = True Then
            Return True
        End If

        ' Validation of the text itself is delegated to clsCommonUtil.CfCH_CheckNarrowNum; this
        ' method only adds the message, the focus change and the False result.
        If clsCommonUtil.CfCH_CheckNarrowNum(pControl.Text) = False Then
            MessageBox.Show("rE1018：この項目には半角数字以外は入力できません。")
            pControl.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

End Class
