' Defines application-wide constants used by the rest of the program. These include message-type
' codes, database null markers, update-status codes and an enum built from them, slip status and
' format codes, display colours, and the registry and file locations of a linked application.
' Nested classes and the separate top-level classes group related coded values, most of them short
' numeric strings, under readable Japanese member names. All members are constants or shared
' read-only values, so nothing here holds state that changes at runtime.
Option Strict Off
Option Explicit On

''' <summary>
''' SystemInfoアセンブリ（SystemConst.bas）
''' </summary>
Public Class clsSystemConst

    ' データが未選択状態の場合に表示する文字列
    Public Const DDL_BRANK As String = ""

    ' データベースに設定されたNULLに相当する値
    Public Const DBNULL_STR As String = "NULL"
    ''' <summary>
    ''' A numeric null is represented by the string "0", while DBNULL_STR uses the literal word
    ''' NULL.
    ''' </summary>
    Public Const DBNULL_NUM As String = "0"

    Public Const C_納品場所_店舗直納 As String = "0"

    ''' <summary>
    ''' These are the five message-type codes. OK is -1, and the others run from 0 for error to 3
    ''' for question.
    ''' </summary>
    Public Const EMSG_OK As Integer = -1
    Public Const EMSG_ERR As Integer = 0
    Public Const EMSG_WARNING As Integer = 1
    Public Const EMSG_INFORMATION As Integer = 2
    Public Const EMSG_QUESTION As Integer = 3
    '建値商品コード定義
    Public Const KDEF_HIN_N As String = "品別番号"
    Public Const KDEF_HSYO_N As String = "百貨店商品コード"
    Public Const KDEF_HSYO_SUB_N As String = "百貨店商品補助コード"
    Public Const KDEF_TRJK_N As String = "取引条件コード"

    ' 日付入力項目に表示するマスクデータ
    Public Const C_日付マスク文字列 As String = "    /  /"

    ' 連携アプリケーションのレジストリ・設定ファイル・実行ファイル
    Public Const C_IteranGMSRegKey As String = "SOFTWARE\FIP\ITERAN"
    Public Const C_IteranGMSRegVerName As String = "INSTALL_DIR"
    ''' <summary>
    ''' {0} is a String.Format slot for the install folder. Because no separator follows it, the
    ''' folder must end with a backslash: "C:\A\" gives "C:\A\conf\IT2System.xml".
    ''' </summary>
    Public Const C_IteranGMSConfPath As String = "{0}conf\IT2System.xml"
    ''' <summary>
    ''' XPath to the VERSION element inside the configuration file above.
    ''' </summary>
    Public Const C_IteranGMSConfXPath As String = "/IT2System/BASIC_INFO/VERSION"
    Public Const C_IteranGMSExePath As String = "{0}bin2\IT2iteran.exe"

    '伝票情報更新状況（納品提案・受注・検収）
    Public Const TJOKYO_DEFAULT As Int32 = -1 'デフォルト
    Public Const TJOKYO_UPDATE As Int32 = 0   '更新
    Public Const TJOKYO_INSERT As Int32 = 1   '新規
    Public Const TJOKYO_DELETE As Int32 = 2   '削除

    '伝票送受信ステータス
    Public Class C_送受信ステータス
        ''' <summary>
        ''' Slip statuses numbered 1 to 5, from unconfirmed delivery proposal through to inspected
        ''' and received.
        ''' </summary>
        Public Const 納品提案未確定 As Integer = 1
        Public Const 納品提案確定済 As Integer = 2
        Public Const 受注未確定 As Integer = 3
        Public Const 受注確定済 As Integer = 4
        Public Const 検品受領済 As Integer = 5
    End Class

    '送受信状況表示色
    Public Shared ReadOnly C_デフォルト色 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 255, 255)
    ''' <summary>
    ''' Update and new-input rows share one RGB value, and delete and read-only rows share another,
    ''' so colour alone cannot tell either pair apart.
    ''' </summary>
    Public Shared ReadOnly C_更新色 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 224, 192)
    Public Shared ReadOnly C_新規入力色 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 224, 192)
    Public Shared ReadOnly C_削除対象色 As System.Drawing.Color = System.Drawing.Color.FromArgb(224, 224, 224)
    Public Shared ReadOnly C_読み取り専用色 As System.Drawing.Color = System.Drawing.Color.FromArgb(224, 224, 224)

    ''' <summary>
    ''' Upper limit on the number of lines in one slip.
    ''' </summary>
    Public Const C_伝票最大行数 As Integer = 999

    ''' <summary>
    ''' UPDATE, INSERT and DELETE reuse the TJOKYO values 0 to 2, and UP_INSERT and UP_DEL_INSERT
    ''' continue with 3 and 4. TJOKYO_DEFAULT (-1) has no member here.
    ''' </summary>
    Public Enum menDbUpType As Integer
        UPDATE = clsSystemConst.TJOKYO_UPDATE
        INSERT = clsSystemConst.TJOKYO_INSERT
        DELETE = clsSystemConst.TJOKYO_DELETE
        UP_INSERT = 3
        UP_DEL_INSERT = 4
    End Enum

    '伝票形式
    Public Class C_伝票形式
        ''' <summary>
        ''' Slip formats are stored as two-digit strings, so callers must compare them as text, for
        ''' example "01", and not as numbers.
        ''' </summary>
        Public Const 統一伝票_非ＴＡ As String = "01"
        Public Const 統一伝票_ＴＡ As String = "02"
        Public Const 百貨店発行 As String = "03"
    End Class

    '伝票印刷
    Public Class C_伝票印刷
        Public Const 仕入伝票 As String = "仕入伝票"
        Public Const テスト印字 As String = "テスト印字"
    End Class

    Public Class C_店別商品マスタ
        '店別商品マスタ区分
        Public Const 本部一括方式 As String = "01"
        Public Const 店舗別登録方式 As String = "02"
    End Class

    Public Class C_ダラー単品区分
        Public Const ダラー As String = "D"
        Public Const 単品 As String = "J"
    End Class

    Public Class C_提案入力タイプ
        ''' <summary>
        ''' Only 0, 1 and 3 are defined, and no member has the value 2.
        ''' </summary>
        Public Const 修正 As Integer = 0
        Public Const 新規 As Integer = 1
        Public Const 複写登録 As Integer = 3
    End Class

    ''' <summary>
    ''' The status codes are "0", "1" and "2", and not-sent ("1") comes before sent ("2") in value.
    ''' </summary>
    Public Const PJOKYO_NO_PROFILE As String = "0"
    Public Const PJOKYO_SENDED As String = "2"
    Public Const PJOKYO_NO_SEND As String = "1"

    Public Const GENKBN_INPUT As String = "01"
    Public Const GENKBN_RITSU As String = "02"

End Class

''' <summary>
''' 伝票関連のコード項目の名称定数
''' </summary>
Public Class C_コード項目名称
    ''' <summary>
    ''' Each value matches its member name except プロパーセール区分, whose value contains a middle dot.
    ''' </summary>
    Public Const 項目名称 As String = "項目名称"
    Public Const ＡＳＮエラー状況 As String = "ＡＳＮエラー状況"
    Public Const ＡＳＮデータ有無 As String = "ＡＳＮデータ有無"
    Public Const ＡＳＮ区分 As String = "ＡＳＮ区分"
    Public Const ＡＳＮ作成者指示 As String = "ＡＳＮ作成者指示"
    Public Const SCMデータ有無 As String = "SCMデータ有無"
    Public Const シーズンコード As String = "シーズンコード"
    Public Const プロパーセール区分 As String = "プロパー・セール区分"
    Public Const 欠品区分 As String = "欠品区分"
    Public Const 検品条件 As String = "検品条件"
    Public Const 原価算出区分 As String = "原価算出区分"
    Public Const 梱包コード As String = "梱包コード"
    Public Const 仕入区分 As String = "仕入区分"
    Public Const 商品カテゴリー As String = "商品カテゴリー"
    Public Const 税区分 As String = "税区分"
    Public Const 値札種別 As String = "値札種別"
    Public Const 値札発行区分 As String = "値札発行区分"
    Public Const 値札方法 As String = "値札方法"
    Public Const 納入形態 As String = "納入形態"
    Public Const 納品受入判定区分 As String = "納品受入判定区分"
    Public Const 発注区分 As String = "発注区分"
    Public Const 販売場所区分 As String = "販売場所区分"
    Public Const 商品管理区分 As String = "商品管理区分"
    Public Const 代行ＡＳＮ As String = "代行ＡＳＮ"
    Public Const 返品理由 As String = "返品理由"
    Public Const 在庫移動理由 As String = "在庫移動理由"
    Public Const 返送理由 As String = "返送理由"
    Public Const 社販区分 As String = "社販区分"
    Public Const 外商販売区分 As String = "外商販売区分"
    Public Const 仕入取引区分 As String = "仕入取引区分"
    Public Const 発生計上区分 As String = "発生計上区分"
    Public Const 売上取引区分 As String = "売上取引区分"
    Public Const 発注形態 As String = "発注形態"
    Public Const 支払案内形態区分 As String = "支払案内形態区分"
    Public Const 原価入力区分 As String = "原価入力区分"
End Class

''' <summary>
''' 税区分定数定義
''' </summary>
Public Class C_税区分
    ''' <summary>
    ''' Tax classes are the string codes "1" to "4".
    ''' </summary>
    Public Const 外税 As String = "1"
    Public Const 内税 As String = "2"
    Public Const 非課税 As String = "3"
    Public Const 不課税 As String = "4"
End Class

''' <summary>
''' 原価算出区分
''' </summary>
Public Class C_原価算出区分
    ''' <summary>
    ''' Codes "1" to "6" are single digits, and truncation below the third decimal place jumps to
    ''' "99".
    ''' </summary>
    Public Const 一位切捨 As String = "1"
    Public Const 一位そのまま As String = "2"
    Public Const 十位切捨 As String = "3"
    Public Const 十位そのまま As String = "4"
    Public Const 一位0Or5 As String = "5"
    Public Const 小数1位四捨五入 As String = "6"
    Public Const 小数3位以下切捨 As String = "99"
End Class

''' <summary>
''' 売上取引区分定数定義
''' </summary>
Public Class C_売上取引区分
    ''' <summary>
    ''' Sales transaction types are "1" for a sale and "2" for a sales return.
    ''' </summary>
    Public Const 売上 As String = "1"
    Public Const 売上戻り As String = "2"
End Class
