''' <summary>
''' モデルを持つバス基底クラス
''' </summary>
''' <typeparam name="T">モデルの型</typeparam>
''' <remarks>処理結果はモデルに設定して返す</remarks>
Public MustInherit Class clsBaseBus(Of T As clsBaseModel)
    Inherits clsBase

    ''' <summary>モデル</summary>
    Protected moModel As T

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="poModel">モデル</param>
    Public Sub New(ByVal poModel As T)
        moModel = poModel
    End Sub

    ''' <summary>モデル</summary>
    Public ReadOnly Property Model As T
        Get
            Return moModel
        End Get
    End Property

End Class
