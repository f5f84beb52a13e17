' When the form loads, it sets its title, runs a search bus on the shared model, then prepares and
' binds the grids. Header and detail templates get their column captions from department info
' looked up by the model's DeptGLN. The sub-code column is dropped when it has no caption. The
' edited templates are assigned back before the data is bound.
Imports OBDATEC.FW.DataAccess
Imports OBDATEC.FW.Logic
Imports OBDATEC.FW.CommonProc
Imports GrapeCity.Win.MultiRow
Imports OBDATEC.FW.frmBase
Imports OBDATEC.UserControll

Public Class frmMain
    Inherits frmBase
    ''' <summary>
    ''' The search bus and the grid binding both use this one instance.
    ''' </summary>
    Private mMainModel As clsMainModel = New clsMainModel

    ''' <summary>
    ''' Gets or sets MainModel.
    ''' </summary>
    Public Property MainModel As clsMainModel
        Get
            Return mMainModel
        End Get
        Set(ByVal value As clsMainModel)
            mMainModel = value
        End Set
    End Property

    ''' <summary>
    ''' PsSetupMultiRows
    ''' </summary>
    Private Sub PsSetupMultiRows()

        ' Captions are written into these templates, and they reach the grids only when assigned
        ' back below.
        Dim templateHeader = Mrs_ShiireMeisaiHeader2.Template()
        Dim templateDetail = Mrs_ShiireMeisai.Template()
        Dim hclColumn As ColumnHeaderSection = templateDetail.ColumnHeaders(0)

        '自社部課情報クラスをインスタンス化し、部課別の情報を取得 20160208
        Dim DeptInfo As New UserControll.clsDeptInfo
        ' Info is loaded here, before the lookups by DeptGLN that follow.
        DeptInfo.LoadDeptInfo()

        templateHeader.Row.Cells("Txt_HinbanName").Value = DeptInfo.GetHinbetsu(mMainModel.DeptGLN)
        hclColumn.Cells("Hcl_ProductCD").Value = DeptInfo.GetHSyohin(mMainModel.DeptGLN)         '品番項目名
        hclColumn.Cells("Hcl_DealCondition").Value = DeptInfo.GetTrjk(mMainModel.DeptGLN)        '取引条件項目名
        hclColumn.Cells("Hcl_ProductSubCD").Value = DeptInfo.GetHSyohinSub(mMainModel.DeptGLN)   '品番サブ項目名

        ' An empty sub-code caption means the column and its label are removed from the detail
        ' grid.
        If String.IsNullOrEmpty(hclColumn.Cells("Hcl_ProductSubCD").Value.ToString()) Then
            clsMultirowUtil.cfDellColumn(Mrs_ShiireMeisai, "Hcl_ProductSubCD", "Lbl_ProductSubCD")
        End If

        Mrs_ShiireMeisaiHeader2.Template = templateHeader
        Mrs_ShiireMeisai.Template = templateDetail

        ' Both header grids show the same HeaderData.
        Mrs_ShiireMeisaiHeader1.DataSource = mMainModel.HeaderData
        Mrs_ShiireMeisaiHeader2.DataSource = mMainModel.HeaderData
        Mrs_ShiireMeisai.DataSource = mMainModel.DetailData


    End Sub

    ''' <summary>
    ''' Handles the Load event of the frmShiireInfoMeisai control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs"/> instance containing the event data.</param>
    Private Sub frmShiireInfoMeisai_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            '画面の初期処理
            'タイトルバーに表示する名称を送ります。
            setTitle("仕入計上照会（伝票明細）")

            '画面バスクラス
            Dim clsBus As New clsSearchBus(mMainModel)
            ' This runs before PsSetupMultiRows, which reads DeptGLN and data from the same model.
            clsBus.CsActionBus()

            'データ設定
            PsSetupMultiRows()

        Catch ex As Exception
            ' Any failure during load is shown as a message and is not rethrown.
            CsShowExceptionMessage(ex)
        End Try
    End Sub

End Class
