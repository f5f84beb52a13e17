' A dialog that shows the fields of a clsMainModel in text boxes and combo boxes, lets the user
' edit them, and passes the edited values to clsCheckKataOptionBus when the decision button is
' pressed. The Model property must be set before the form loads, because Load displays that object
' and a confirmed edit is copied back into it field by field. If the check's message result is OK,
' the object held here is updated and the dialog closes. Otherwise the bus's model is shown again
' and the dialog stays open.
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV.C10140

Public Class frmKataOp
    Inherits FW.frmBase.frmDialogBase

#Region "フィールド"

    ''' <summary>
    ''' Holds the caller's model. Only PfSetData(Model) writes to it, so the caller reading Model
    ''' after the dialog closes sees the confirmed values.
    ''' </summary>
    Private moModel As clsMainModel

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Viewに対するModelデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Model() As clsMainModel
        Get
            Return moModel
        End Get
        Set(ByVal value As clsMainModel)
            moModel = value
        End Set
    End Property
#End Region

#Region "View復元"

    ''' <summary>
    ''' Fills the controls from a model. It runs at load and again after a check result that is not
    ''' OK. When NonyuKeitai is empty, its combo keeps whatever it had selected, unlike the other
    ''' two combos.
    ''' </summary>
    Public Sub PsViewModelData(ByVal Model As clsMainModel)
        Txt_KatabanN.Text = Model.KatabanN
        Txt_SyohinNHalf.Text = Model.SyohinNHalf
        Txt_SeizomotoGLN.Text = Model.SeizoumotoGLN
        '商品管理区分
        If Model.SyohinKanrikbn = String.Empty Then
            ' Visual Basic's = treats Nothing like String.Empty, so a null value also clears the
            ' selection. PfSetData reads index -1 back as String.Empty.
            Cmb_SyohinKanriKbn.SelectedIndex = -1
        Else
            Cmb_SyohinKanriKbn.SelectedValue = Model.SyohinKanrikbn
        End If
        'プロパー／セール区分
        If Model.ProSalekbn = String.Empty Then
            ' An empty ProSalekbn selects entry 1, not entry 0. PfSetData only treats index 0 or
            ' below as empty, so it returns entry 1's SelectedValue. Loading a model with no
            ' ProSalekbn and confirming therefore saves that value instead of an empty one.
            Cmb_PBKbn.SelectedIndex = 1
        Else
            Cmb_PBKbn.SelectedValue = Model.ProSalekbn
        End If
        Txt_Sozai1.Text = Model.Sozai1
        Txt_Sozai2.Text = Model.Sozai2
        Txt_Gensankoku.Text = Model.Gensankoku
        Txt_SyohinStyle00.Text = Model.SyohinStyle00
        Txt_SyohinStyle01.Text = Model.SyohinStyle01
        Txt_SyohinStyle02.Text = Model.SyohinStyle02
        Txt_SyohinStyle03.Text = Model.SyohinStyle03
        Txt_SyohinStyle04.Text = Model.SyohinStyle04
        Txt_SyohinStyle05.Text = Model.SyohinStyle05
        Txt_SyohinStyle06.Text = Model.SyohinStyle06
        Txt_SyohinStyle07.Text = Model.SyohinStyle07
        Txt_SyohinStyle08.Text = Model.SyohinStyle08
        Txt_SyohinStyle09.Text = Model.SyohinStyle09
        Txt_SyohinStyle10.Text = Model.SyohinStyle10
        Txt_SyohinStyle11.Text = Model.SyohinStyle11
        Txt_SyohinStyle12.Text = Model.SyohinStyle12
        Txt_SyohinStyle13.Text = Model.SyohinStyle13
        Txt_SyohinStyle14.Text = Model.SyohinStyle14
        Txt_SyohinStyle15.Text = Model.SyohinStyle15
        Txt_SyohinStyle16.Text = Model.SyohinStyle16
        Txt_SyohinStyle17.Text = Model.SyohinStyle17
        Txt_SyohinStyle18.Text = Model.SyohinStyle18
        Txt_SyohinStyle19.Text = Model.SyohinStyle19

        ' A null or empty count shows "1". Because PfSetData reads the text back, confirming
        ' without editing stores "1" in the model.
        If String.IsNullOrEmpty(Model.HattyuTanisu) Then
            Txt_HattyuTanisu.Text = "1"
        Else
            Txt_HattyuTanisu.Text = Model.HattyuTanisu
        End If
        ' Uses the same defaulting as HattyuTanisu: null or empty becomes "1" and is saved as "1"
        ' on confirm.
        If String.IsNullOrEmpty(Model.SaisyoHattyuTani) Then
            Txt_SaisyoHattyuTani.Text = "1"
        Else
            Txt_SaisyoHattyuTani.Text = Model.SaisyoHattyuTani
        End If
        '納入形態
        If Model.NonyuKeitai <> String.Empty Then Cmb_NounyuKeitai.SelectedValue = Model.NonyuKeitai
        Txt_Tebkainendo.Text = Model.Tebkainendo
    End Sub

#End Region

#Region "Model再設定"

    ''' <summary>
    ''' Builds a fresh model from trimmed control text. The local moModel hides the field, so the
    ''' field itself is left unchanged here.
    ''' </summary>
    Protected Function PfSetData() As clsMainModel
        Dim moModel As New clsMainModel

        'Headder部
        moModel.KatabanN = Txt_KatabanN.Text.Trim '型番名称
        moModel.SyohinNHalf = Txt_SyohinNHalf.Text.Trim '商品名半角カナ
        moModel.SeizoumotoGLN = Txt_SeizomotoGLN.Text.Trim '製造元GLN
        ' Index 0 and -1 (no selection) both become String.Empty. Only index 1 and above
        ' contribute SelectedValue.
        If Cmb_SyohinKanriKbn.SelectedIndex > 0 Then '商品管理区分
            moModel.SyohinKanrikbn = Cmb_SyohinKanriKbn.SelectedValue.ToString
        Else
            moModel.SyohinKanrikbn = String.Empty
        End If
        If Cmb_PBKbn.SelectedIndex > 0 Then 'プロパー／セール区分
            moModel.ProSalekbn = Cmb_PBKbn.SelectedValue.ToString
        Else
            moModel.ProSalekbn = String.Empty
        End If

        moModel.Sozai1 = Txt_Sozai1.Text.Trim '素材1
        moModel.Sozai2 = Txt_Sozai2.Text.Trim '素材2
        moModel.Gensankoku = Txt_Gensankoku.Text.Trim '原産国
        moModel.SyohinStyle00 = Txt_SyohinStyle00.Text.Trim
        moModel.SyohinStyle01 = Txt_SyohinStyle01.Text.Trim
        moModel.SyohinStyle02 = Txt_SyohinStyle02.Text.Trim
        moModel.SyohinStyle03 = Txt_SyohinStyle03.Text.Trim
        moModel.SyohinStyle04 = Txt_SyohinStyle04.Text.Trim
        moModel.SyohinStyle05 = Txt_SyohinStyle05.Text.Trim
        moModel.SyohinStyle06 = Txt_SyohinStyle06.Text.Trim
        moModel.SyohinStyle07 = Txt_SyohinStyle07.Text.Trim
        moModel.SyohinStyle08 = Txt_SyohinStyle08.Text.Trim
        moModel.SyohinStyle09 = Txt_SyohinStyle09.Text.Trim
        moModel.SyohinStyle10 = Txt_SyohinStyle10.Text.Trim
        moModel.SyohinStyle11 = Txt_SyohinStyle11.Text.Trim
        moModel.SyohinStyle12 = Txt_SyohinStyle12.Text.Trim
        moModel.SyohinStyle13 = Txt_SyohinStyle13.Text.Trim
        moModel.SyohinStyle14 = Txt_SyohinStyle14.Text.Trim
        moModel.SyohinStyle15 = Txt_SyohinStyle15.Text.Trim
        moModel.SyohinStyle16 = Txt_SyohinStyle16.Text.Trim
        moModel.SyohinStyle17 = Txt_SyohinStyle17.Text.Trim
        moModel.SyohinStyle18 = Txt_SyohinStyle18.Text.Trim
        moModel.SyohinStyle19 = Txt_SyohinStyle19.Text.Trim
        moModel.HattyuTanisu = Txt_HattyuTanisu.Text.Trim '発注単位数
        moModel.SaisyoHattyuTani = Txt_SaisyoHattyuTani.Text.Trim '最小発注単位
        '納入形態
        If Cmb_NounyuKeitai.SelectedIndex > 0 Then
            moModel.NonyuKeitai = Cmb_NounyuKeitai.SelectedValue.ToString
        Else
            moModel.NonyuKeitai = String.Empty
        End If
        moModel.Tebkainendo = Txt_Tebkainendo.Text.Trim '展開年度
        Return moModel
    End Function

    ''' <summary>
    ''' モデルデータの設定
    ''' </summary>
    ''' <param name="Model"></param>
    ''' <remarks></remarks>
    Protected Sub PfSetData(ByVal Model As clsMainModel)
        ' Copies every field into the existing field object instead of replacing the reference.
        ' This is what makes the result visible through Model, and it needs moModel to be set
        ' already.
        moModel.KatabanN = Model.KatabanN
        moModel.SyohinNHalf = Model.SyohinNHalf
        moModel.SeizoumotoGLN = Model.SeizoumotoGLN
        moModel.SyohinKanrikbn = Model.SyohinKanrikbn
        moModel.ProSalekbn = Model.ProSalekbn
        moModel.Sozai1 = Model.Sozai1
        moModel.Sozai2 = Model.Sozai2
        moModel.Gensankoku = Model.Gensankoku
        moModel.SyohinStyle00 = Model.SyohinStyle00
        moModel.SyohinStyle01 = Model.SyohinStyle01
        moModel.SyohinStyle02 = Model.SyohinStyle02
        moModel.SyohinStyle03 = Model.SyohinStyle03
        moModel.SyohinStyle04 = Model.SyohinStyle04
        moModel.SyohinStyle05 = Model.SyohinStyle05
        moModel.SyohinStyle06 = Model.SyohinStyle06
        moModel.SyohinStyle07 = Model.SyohinStyle07
        moModel.SyohinStyle08 = Model.SyohinStyle08
        moModel.SyohinStyle09 = Model.SyohinStyle09
        moModel.SyohinStyle10 = Model.SyohinStyle10
        moModel.SyohinStyle11 = Model.SyohinStyle11
        moModel.SyohinStyle12 = Model.SyohinStyle12
        moModel.SyohinStyle13 = Model.SyohinStyle13
        moModel.SyohinStyle14 = Model.SyohinStyle14
        moModel.SyohinStyle15 = Model.SyohinStyle15
        moModel.SyohinStyle16 = Model.SyohinStyle16
        moModel.SyohinStyle17 = Model.SyohinStyle17
        moModel.SyohinStyle18 = Model.SyohinStyle18
        moModel.SyohinStyle19 = Model.SyohinStyle19
        moModel.HattyuTanisu = Model.HattyuTanisu
        moModel.SaisyoHattyuTani = Model.SaisyoHattyuTani
        moModel.NonyuKeitai = Model.NonyuKeitai
        moModel.Tebkainendo = Model.Tebkainendo
    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmKataOp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors while setting the title or displaying the model are shown with
        ' CsShowExceptionMessage and not rethrown, so the form still opens.
        Try
            setTitle("型番オプション")
            Call PsViewModelData(moModel)
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' 確定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Decision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Decision.Click
        ' This local hides the field, so the values built from the controls stay separate from the
        ' model held by the form until the check succeeds.
        Dim moModel As clsMainModel
        Dim moBus As clsCheckKataOptionBus = Nothing
        Try
            Me.WriteBtnPushLog(sender, False)
            ' The order matters: collect the controls into a new model, give it to the bus, run
            ' CsActionBus, and only then read moBus.Model for the message and for later use.
            moModel = PfSetData()
            moBus = New clsCheckKataOptionBus(moModel)
            moBus.CsActionBus()
            ' Any result other than OK redisplays the bus's model and leaves the dialog open. The
            ' held model is not touched, so canceling keeps the caller's original values.
            If CsShowModelMsg(moBus.Model) <> Windows.Forms.DialogResult.OK Then
                Call PsViewModelData(moBus.Model)
                Return
            End If
            ' Copies the checked values into the held model before closing, so the caller sees
            ' them through Model.
            PfSetData(moBus.Model)
            Close()
        Catch ex As Exception
            ' Exceptions from collecting the values, the check or the copy are shown to the user.
            ' The dialog stays open and the held model may not have been updated.
            CsShowExceptionMessage(ex)
        Finally
        End Try
    End Sub
#End Region
End Class
