Option Explicit On
Option Strict On

Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO
Imports ADODB



''' <summary>
''' 共通関数（クラス）
''' </summary>
''' <remarks></remarks>
Public Class clsCommonUtil

#Region " 定数"
    ' GTIN14

    ''' <summary>高島屋GTIN14</summary>
    Public Const 高島屋ＧＬＮ As String = "4908720320000"
    ''' <summary>そごう西武GTIN14</summary>
    Public Const そごう西武ＧＬＮ As String = "4918711330001"
    ''' <summary>井筒屋GTIN14</summary>
    Public Const 井筒屋ＧＬＮ As String = "4594000087001"
    ''' <summary>京王GTIN14</summary>
    Public Const 京王ＧＬＮ As String = "4918710600006"
    ''' <summary>小田急GTIN14</summary>
    Public Const 小田急ＧＬＮ As String = "4918710280000"
    ''' <summary>近鉄GTIN14</summary>
    Public Const 近鉄ＧＬＮ As String = "4580517560007"
#End Region

#Region " 定義領域 "

    ''' <summary>
    ''' Bracket-class fragment meaning the space plus the range ! to ~, that is every printable
    ''' ASCII character. The fragments carry no brackets of their own, so several can be
    ''' concatenated inside one [...] below.
    ''' </summary>
    Private Const DIF_OF_HANKAKU As String = " \!-~"
    ''' <summary>
    ''' Range U+FF61 to U+FF9F, the half-width katakana block with its punctuation and sound marks;
    ''' joined to DIF_OF_HANKAKU it gives every half-width character that EX_HANKAKU_ONLY accepts.
    ''' </summary>
    Private Const DIF_OF_HANKAKU_KANA As String = "｡-ﾟ"
    ''' <summary>
    ''' ASCII symbols only: the space and the four punctuation runs !-/, :-@, [-` and {-~, which lie
    ''' between the digit and letter ranges, so adding the letter and digit fragments builds the
    ''' mixed classes below.
    ''' </summary>
    Private Const DIF_OF_KIGOU As String = " \!-/\:-@\[-`\{-~"
    Private Const DIF_OF_LowALPHA As String = "a-z"
    Private Const DIF_OF_UpALPHA As String = "A-Z"
    Private Const DIF_OF_NUMERIC As String = "0-9"


    ''' <summary>半角数字</summary>
    Private Const EX_NUM_ONLY As String = "[" & DIF_OF_NUMERIC & "]+"
    ''' <summary>符号付数字</summary>
    Private Const EX_NUMERIC As String = "[0-9-,.]+"
    ''' <summary>半角文字（半角カナ含む）</summary>
    Private Const EX_HANKAKU_ONLY As String = "[" & DIF_OF_HANKAKU & DIF_OF_HANKAKU_KANA & "]+"
    ''' <summary>半角カナ</summary>
    Private Const EX_HanKana_ONLY As String = "[ " & DIF_OF_HANKAKU_KANA & "]+"
    ''' <summary>記号・半角英小文字・数字</summary>
    Private Const EX_LowEiSu_ONLY As String = "[" & DIF_OF_KIGOU & DIF_OF_LowALPHA & DIF_OF_NUMERIC & "]+"
    ''' <summary>記号・半角英大文字・数字</summary>
    Private Const EX_UpEiSu_ONLY As String = "[" & DIF_OF_KIGOU & DIF_OF_UpALPHA & DIF_OF_NUMERIC & "]+"
    ''' <summary>記号・半角英大小文字・数字</summary>
    Private Const EX_EiSu_ONLY As String = "[" & DIF_OF_KIGOU & DIF_OF_LowALPHA & DIF_OF_UpALPHA & DIF_OF_NUMERIC & "]+"
    ''' <summary>記号・半角英大小文字</summary>
    Private Const EX_Eimoji_ONLY As String = "[" & DIF_OF_KIGOU & DIF_OF_LowALPHA & DIF_OF_UpALPHA & "]+"
    ''' <summary>記号・英小文字</summary>
    Private Const EX_LowEimoji_ONLY As String = "[" & DIF_OF_KIGOU & DIF_OF_LowALPHA & "]+"
    ''' <summary>記号・英大文字</summary>
    Private Const EX_UpEimoji_ONLY As String = "[" & DIF_OF_KIGOU & DIF_OF_UpALPHA & "]+"
    ''' <summary>英字</summary>
    Private Const EX_ALPHA As String = "[a-zA-Z]+"
    ''' <summary>有効桁数ＭＡＸ</summary>
    Private Const PLU_MAXLEN As Integer = 13
    ''' <summary>ＪＡＮインデックス</summary>
    Private Const PLU_CDINDX As Integer = 12
#End Region

#Region " 構造体"
    ''' <summary>ＣＳＶ出力タイプ</summary>
    Public Structure outCsvFileMakeType
        ''' <summary>項目順</summary>
        Public ItemNo As Integer
        ''' <summary>項目名</summary>
        Public ItemName As String
        ''' <summary>項目タイプ</summary>
        Public ItemType As String    'Q--->"つき(""にエスケープ),X--->"つき(エスケープなし) ,9-->数字
    End Structure
#End Region

#Region " 列挙体"
    ''' <summary>
    ''' ＣＤチェック結果区分
    ''' </summary>
    Enum ResultCD As Integer
        SUCCESS = 0             '正常
        ERROR_CHECKDIGIT = 1    'チェックデジットエラー
        ERROR_NODATA = 2        '該当データなし
    End Enum

#End Region

#Region " クラス変数　"
    ''' <summary>flag:1行最大伝票枚数を超える場合</summary>
    Public Shared IsEQ_MAXDenpyoNum As Boolean = False

#End Region

#Region " システム情報の取得 "
#End Region

#Region "セクション名の取得"

    '====================================================================
    'UT-001-02 ADD-START 2010.01.19
    '
    ' ここから: セクション名の取得
    '
    '====================================================================
    ''' <summary>
    ''' セクション名取得
    ''' </summary>
    ''' <param name="pstrSectionName">ＤＢテーブル名称</param>
    ''' <returns>String</returns>
    ''' <remarks>セクション名を返す</remarks>
    Public Shared Function PadSectionName(ByVal pstrSectionName As String) As String

        Dim strResult As String = String.Empty          ' 帰り値値格納変数

        ' Shift_JIS byte count: full-width characters take two bytes, ASCII and half-width kana
        ' one, so Value24 minus Value12 is the number of double-byte characters.
        Dim Value24 As Integer = Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(pstrSectionName)
        Dim Value12 As Integer = pstrSectionName.Length()

        ' Pads to 60 minus the double-byte count, so the Shift_JIS form is 60 bytes wide. Example:
        ' 売上 has 2 characters and 4 bytes, so it is padded to 58 characters, 2 double-byte plus 56
        ' spaces, 60 bytes. Text already wider comes back unpadded. More than 60 double-byte
        ' characters make the width negative, which PadRight rejects with
        ' ArgumentOutOfRangeException, and Nothing throws in GetByteCount.
        Return pstrSectionName.PadRight((60 - (Value24 - Value12)))


    End Function
    '====================================================================
    'UT-001-02 ADD-END 2010.01.19
    '
    ' ここまで: セクション名の取得
    '
    '====================================================================
#End Region

#Region "ファイル名（パス名含む）の変更時に使用する禁止文字のチェックロジック"

    '====================================================================
    'UT-002-02 ADD-START 2010.01.19
    '
    ' ここから: ファイル名（パス名含む）の変更時に使用する禁止文字のチェックロジック
    '
    '====================================================================
    ''' <summary>
    ''' ファイル名（パス名含む）の変更時に使用する禁止文字のチェック
    ''' </summary>
    ''' <param name="pFileName">チェック対象テキスト</param>
    ''' <returns>0:正常　-10:空白　-20:禁止文字を含む</returns>
    Public Shared Function Cch_ChackFileNameChar(ByVal pFileName As String) As Integer

        '禁止文字チェック

        Dim filters As Char() = Path.GetInvalidFileNameChars()
        ' Return code: 0 when usable, -10 for Nothing or empty input, -20 when an invalid
        ' file-name character remains.
        Dim result As Integer

        '処理結果2010.10.12
        If String.IsNullOrEmpty(pFileName) Then
            ' A whitespace-only name is not caught here; the space is not among
            ' GetInvalidFileNameChars, so such a name reaches the character test and yields 0.
            result = -10 '空白なので処理しない
        Else

            ' Directory and volume separators are not counted as forbidden, so a string with a
            ' directory part is checked by the rest of its characters.
            If pFileName.Replace(Path.DirectorySeparatorChar, " "c).Replace(Path.AltDirectorySeparatorChar, " "c).Replace(Path.VolumeSeparatorChar, " "c).IndexOfAny(filters) < 0 Then
                '見つからない場合
                result = 0    'Normal：　ファイル名に使用禁止文字を含まない
            Else
                '見つかった場合
                result = -20  'Error： ファイル名に使用禁止文字を含む

            End If
        End If
        '


        Return result


    End Function
    '====================================================================
    'UT-002-02 ADD-END 2010.01.19
    '
    ' ここまで: ファイル名（パス名含む）の変更時に使用する禁止文字のチェックロジック
    '
    '====================================================================
#End Region

#Region "ＣＳＶ生成"

    ''' <summary>
    ''' ＣＳＶ生成
    ''' </summary>
    ''' <param name="pItem"></param>
    ''' <param name="pItemType"></param>
    ''' <param name="pItemCount"></param>
    ''' <param name="pCSVText"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 作成履歴　2009.12.01
    ''' CSV出力 
    ''' 引数pItem  　値         string型
    '''            　CSV出力値　　object型で渡されて来る。
    '''             
    ''' </remarks>
    Public Shared Function CfED_CSVGenerate( _
             ByVal pItem() As Object _
            , ByVal pItemType() As outCsvFileMakeType _
            , ByVal pItemCount As Integer _
            , ByRef pCSVText As String _
    ) As Boolean


        '高速文字列バッファー
        Dim CSVText As New StringBuilder


        '初期化 -> 一行ずつ処理
        Dim CSVItemStr As String = String.Empty '　１項目のＣＳＶ文字列
        Dim CSVItemValue As String = String.Empty   '　一項目の値
        Dim CSVRecord As String = String.Empty      '　一レコード

        ' Single double-quote character used to wrap Q and X fields.
        Dim CSVStrQ As String = Chr(34)         ' クォーテーション
        ' Two double-quotes: the escaped form of an embedded quote for Q fields, and also the
        ' whole output for an empty Q or X field, so an empty quoted field is written as "".
        Dim CSVStr = Chr(34) & Chr(34)          ' クォーテーション２つ

        Dim i As Integer = 1


        ' Any exception, such as a Nothing element whose ToString fails or arrays shorter than
        ' pItemCount, becomes a False return; pCSVText is assigned only on success, so on failure
        ' it keeps the caller's value.
        Try

            '変換データがないときは処理しない
            If pItemCount = 0 Then
                ' With no fields the output is an empty line and the call still counts as success.
                pCSVText = ""
                Return True
            End If

            ' 項目（IElement）の数だけループ
            For i = 0 To pItemCount - 1

                '                
                If i > 0 Then
                    ' The separator is written before each field except the first, so n fields
                    ' give n-1 commas and no trailing comma, even when a field's type matches no
                    ' case below.
                    CSVText.Append(",")
                End If


                ' ItemType is compared exactly and case-sensitively; any type other than Q, X or 9
                ' appends nothing, leaving an empty field between its commas.
                Select Case pItemType(i).ItemType

                    ' Q: embedded quotes are doubled before wrapping, so the value ab"c becomes
                    ' "ab""c". A DBNull element has an empty ToString and so takes the empty
                    ' branch.
                    Case "Q"        'クォーテーション付
                        ' 項目がヌル値なら
                        If String.IsNullOrEmpty(pItem(i).ToString) = True Then
                            CSVItemStr = CSVStr     ' ダブルコーテーション”２つで処理
                        Else

                            'クォーテーションＩＮで復活
                            CSVItemValue = pItem(i).ToString.Replace(CSVStrQ, CSVStr)    ' 項目の値をそのまま使う　文字列中の”は””として返す

                            CSVItemStr = CSVStrQ & CSVItemValue & CSVStrQ   ' 項目値を”で囲って一項目分とする。
                        End If

                        ' １項目のＣＳＶ文字列を追加
                        CSVText.Append(CSVItemStr)


                    ' X: wrapped in quotes, but embedded quotes are copied unchanged, so the field
                    ' is well-formed only when the value holds no quote character.
                    Case "X"    'クォーテーション付（エスケープなし）
                        ' 項目がヌル値なら
                        If String.IsNullOrEmpty(pItem(i).ToString) = True Then
                            CSVItemStr = CSVStr     ' ダブルコーテーション”２つで処理
                        Else
                            CSVItemStr = CSVStrQ & pItem(i).ToString & CSVStrQ   ' 項目値を”で囲って一項目分とする。    

                        End If

                        ' １項目のＣＳＶ文字列を追加
                        CSVText.Append(CSVItemStr)


                    ' 9: the value is written bare and an empty value gives an empty field; commas
                    ' inside it are not escaped, so the value itself must contain none.
                    Case "9"    'クォーテーション無し
                        ' 項目がヌル値なら
                        If String.IsNullOrEmpty(pItem(i).ToString) = True Then
                            CSVItemStr = ""     ' ヌルデータ
                        Else
                            CSVItemStr = pItem(i).ToString   ' 項目値をそのまま１項目分とする。
                        End If

                        ' １項目のＣＳＶ文字列を追加
                        CSVText.Append(CSVItemStr)

                End Select  ' SELECT　CASE End

            Next            ' i項目の数だけループ
            '

            '一行ＣＳＶ文字を返す
            pCSVText = CSVText.ToString()

            ' Success means every field was formatted; the result is one line with no line
            ' terminator.
            Return True


        Catch ex As Exception
            '失敗時
            Return False    '失敗
        End Try


    End Function
#End Region

#Region "指定バイト数で文字列の分割（戻り値あり(NG:ヌル)(OK:分割後の文字列))"

    '====================================================================
    'UT-004-01 ADD-START 2010.01.19
    '
    ' ここから:指定バイト数で文字列の分割（戻り値あり(NG:ヌル)(OK:分割後の文字列)）
    '
    '====================================================================
    ''' <summary>
    ''' 指定バイト数で文字列の分割 
    ''' </summary>
    ''' <param name="pString">文字列</param>
    ''' <param name="pStrByt">開始位置</param>
    ''' <param name="pLenByt">文字数</param>
    ''' <returns>String</returns>
    ''' <remarks>指定バイト数で文字列の分割</remarks>
    Public Shared Function fixSeparateMidB(ByVal pString As String _
                                        , ByVal pStrByt As Integer _
                                        , ByVal pLenByt As Integer) As String

        '==================================================
        '変数定義

        '---------------------------------------
        'Encording
        Dim objEnc As Text.Encoding
        ' Shift_JIS is used so that offsets and lengths count a full-width character as two bytes.
        objEnc = Text.Encoding.GetEncoding("Shift_JIS")
        'byte型の配列に格納
        Dim ByteArray As Byte() = objEnc.GetBytes(pString)
        'Byte数を取得
        Dim ByteCount As Integer = objEnc.GetByteCount(pString)

        '---------------------------------------
        'その他

        Dim strByt As String                            '対象文字



        '==================================================

        '開始位置、・切り取る文字数どちらかが異常値
        If pStrByt < 0 Or _
           pLenByt <= 0 Or _
           pStrByt > ByteCount Then
            ' pStrByt is a 0-based byte offset and pLenByt a byte count. A negative start, a
            ' length of zero or less, or a start past the last byte returns an empty string; a
            ' start equal to the byte count passes this test.
            fixSeparateMidB = ""
            Exit Function
        End If

        '対象文字列の算出
        strByt = _
          objEnc.GetString(ByteArray, 0, pStrByt)
        '直前のデータがＮＵＬＬだった場合
        If pStrByt > 0 And _
           strByt.EndsWith(vbNullChar) Then
            'ＮＵＬＬを抜いた位置からになるため
            '位置を一つ後。Byteはかわらない
            pStrByt = pStrByt + 1
        End If

        '指定された場所＋取得文字数がString.Lengthを越える＝
        '一番最後なので裁断
        If pStrByt + pLenByt > ByteCount Then
            ' Clamps the length to the bytes left: 10 bytes, start 6, length 8 gives length 4.
            ' Worked call: ABあい is 6 bytes (one each for A and B, two each for the kana), so start
            ' 2 with length 2 returns あ.
            pLenByt = ByteCount - pStrByt
        End If

        '戻り値
        fixSeparateMidB = objEnc.GetString(ByteArray, pStrByt, pLenByt).TrimEnd(Chr(0))


    End Function
    '====================================================================
    'UT-004-01 ADD-END 2010.01.19
    '
    ' ここまで: 指定バイト数で文字列の分割（戻り値あり(NG:ヌル)(OK:分割後の文字列)）
    '
    '====================================================================
#End Region

#Region "フィールドデータ編集"

    '====================================================================
    'UT-005-01 ADD-START 2010.01.19
    '
    ' ここから:フィールドデータ編集
    '
    '====================================================================
    ''' <summary>
    ''' フィールドデータをトリムして取得する
    ''' </summary>
    ''' <param name="Data"></param>
    ''' <param name="pstrWk"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' C_FieldDataGet(m_objRs!取引先名, strWk)
    ''' </remarks>
    Public Shared Function C_FieldDataGet(ByVal Data As Object, ByRef pstrWk As String) As Boolean


        '初期化
        pstrWk = "" '初期化をしてみる

        '変換データがないときは処理しない
        If String.IsNullOrEmpty(Data.ToString()) = True Then
            ' An empty value, including DBNull whose ToString is empty, ends here with pstrWk left
            ' as ""; a Nothing Data throws NullReferenceException at the ToString call instead.
            Return True
        End If

        ' Trim removes leading and trailing white space. Every path that returns gives True, so
        ' only pstrWk carries the result.
        pstrWk = Data.ToString.Trim()   'トリム

        Return True  '正常


    End Function
    '====================================================================
    'UT-005-01 ADD-END 2010.01.19
    '
    ' ここまで:フィールドデータ編集（データ取得（日付、数値、ブランク）
    '
    '====================================================================

#End Region

#Region "ＳＱＬ文生成 "

    '====================================================================
    'UT-008-02 ADD-START 2010.01.19
    '
    ' ここから: ＳＱＬ文生成（データ取得（日付、数値、ブランク））
    '
    '====================================================================

    ''' <summary>
    ''' （注意）半角スペースを除くが 文字列（全角半角）に及ぶ場合は使用しないでください。
    ''' データ出力（フィールドデータ編集機能も含む
    ''' </summary>
    ''' <param name="poRow">行</param>
    ''' <param name="poCol">列</param>
    ''' <returns>前後の空白を除いた文字列
    ''' データはただし、ＮＵＬＬは、ブランクで返す。
    ''' </returns>
    ''' <remarks>        buf = C_DataGet(poRow, m_adtDataTable.Columns("画像ファイル名"))
    ''' </remarks>
    Public Shared Function C_DataGet(ByVal poRow As DataRow, ByVal poCol As DataColumn) As String

        Dim strReturn As String = String.Empty

        ' C_NumDataGet yields the trimmed text or the marker NULL, which is replaced here by an
        ' empty string. A cell whose trimmed text is literally NULL cannot be told apart from a
        ' null cell and also becomes empty.
        strReturn = C_NumDataGet(poRow, poCol)


        If strReturn = "NULL" Then
            '空値の場合任意の形に変換
            C_DataGet = String.Empty
        Else
            C_DataGet = strReturn
        End If


    End Function
    '====================================================================
    'UT-008-02 ADD-END 2010.01.19
    '
    ' ここまで: ＳＱＬ文生成（データ取得（日付、数値、ブランク））
    '
    '====================================================================

    ''' <summary>文字列でＳＱＬ文最終形の文字を返す</summary>
    ''' <param name="poRow"></param>
    ''' <param name="poCol"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function C_StrDataGet(ByVal poRow As DataRow, ByVal poCol As DataColumn) As String

        Dim strReturn As String = String.Empty

        ' Same source as C_DataGet, but the marker is kept so the result can go straight into SQL
        ' text.
        strReturn = C_NumDataGet(poRow, poCol)

        If strReturn <> "NULL" Then
            ' Wraps the value in single quotes and doubles embedded ones, so O'Neil becomes
            ' 'O''Neil'. The bare NULL keyword passes through unquoted, as does a cell whose text
            ' is exactly NULL.
            strReturn = "'" & strReturn.Replace("'", "''") & "'"
        End If

        Return strReturn

    End Function

    ''' <summary>数字のままの形で返す</summary>
    ''' <param name="poRow"></param>
    ''' <param name="poCol"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function C_NumDataGet(ByVal poRow As DataRow, ByVal poCol As DataColumn) As String

        ' The row indexer throws ArgumentException when poCol belongs to another table, so poCol
        ' must be a column of poRow's own table. The result is either the cell's trimmed text or
        ' the four letters NULL.
        Dim strReturn As String = String.Empty

        '数値タイプの場合&処理不要

        If poRow(poCol) Is Nothing Then
            strReturn = "NULL"
        Else
            ' DBNull, the value of an empty database field, also maps to the NULL marker.
            If IsDBNull(poRow(poCol)) Then
                strReturn = "NULL"
            Else
                If (IsDBNull(poRow(poCol))) Then
                    strReturn = "NULL"
                Else
                    ' ToString follows the current culture, so dates and decimals come out in that
                    ' culture's format.
                    strReturn = poRow(poCol).ToString.Trim
                End If
            End If
        End If

        Return strReturn


    End Function
#End Region

#Region "指定された文字列内の特殊文字（デリミタ）を変換後の文字列に置き換える"

    '====================================================================
    'UT-011-02 ADD-START 2010.01.19
    '
    ' ここから:指定された文字列内の特殊文字（デリミタ）を変換後の文字列に置き換える
    '
    '====================================================================
    ''' <summary>
    ''' 指定された文字列内の特殊文字（デリミタ）を変換後の文字列に置き換える
    ''' </summary>
    ''' <param name="ChkeckStr">チェック対象テキスト</param>
    ''' <param name="AnsStr">変換後の回答テキスト</param>
    ''' <param name="ChrChange">チェック結果</param>
    ''' <returns>
    ''' <para>True--->完了</para>
    ''' <para>False--->異常あり</para>
    ''' </returns>
    ''' <remarks>ReadOnlyx以外のテキストオブジェクト：</remarks>
    Public Shared Function C_ChangeEscapeChar(ByVal ChkeckStr As String, ByRef AnsStr As String, ByRef ChrChange As Boolean) As Boolean

        Dim i As Integer                ' ループカウンタ
        Dim strCheck As String          ' 文字のチェック
        Dim strBuf As New StringBuilder ' 文字列連結用SrtingBuider

        '初期化
        AnsStr = ""
        ' Both outputs are reset first, so they never carry values from an earlier call.
        ChrChange = False

        ' Empty input returns True with AnsStr empty; a Nothing argument throws
        ' NullReferenceException at Equals.
        If ChkeckStr.Equals("") Then
            Return True
        End If

        With ChkeckStr.ToString

            ' 1-based counter in VB style; Substring needs the 0-based index i - 1.
            For i = 1 To .Length

                ' 文字列を１文字切り出し
                strCheck = .Substring(i - 1, 1)

                ' Each of the six delimiter characters below becomes one space, so the output
                ' keeps the input's length. Example: a,b;c becomes a b c and ChrChange is set
                ' True; text with none of them is copied unchanged and ChrChange stays False.
                Select Case strCheck
                    Case "'"
                        strCheck = Space(1)
                        ChrChange = True
                    Case """"
                        strCheck = Space(1)
                        ChrChange = True
                    Case ","
                        strCheck = Space(1)
                        ChrChange = True
                    Case ":"
                        strCheck = Space(1)
                        ChrChange = True
                    Case ";"
                        strCheck = Space(1)
                        ChrChange = True
                    ' vbTab is the one-character tab string, matched like the other cases.
                    Case vbTab 'タブ
                        strCheck = Space(1)
                        ChrChange = True
                End Select


                'バッファーに追加
                strBuf.Append(strCheck)

            Next
        End With


        AnsStr = strBuf.ToString


        ' There is no False path; every call that returns gives True.
        Return True


    End Function
    '====================================================================
    'UT-011-02 ADD-END 2010.01.19
    '
    ' ここまで:指定された文字列内の特殊文字（デリミタ）を変換後の文字列に置き換える
    '
    '====================================================================
#End Region

#Region "日付フォーマットチェック関数"

    '====================================================================
    'UT-012-02 ADD-START 2010.01.19
    '
    ' ここから:指定された日付＋時間を返す
    '
    '====================================================================
    ''' <summary>
    ''' 日付のチェックを行い、日付＋時間を返す
    ''' </summary>
    ''' <param name="InStr">チェック対象値 Objectにて指定</param>
    ''' <param name="AnsStr">変換後データ文字列で返す</param>
    ''' <param name="AnsStrdate">変換後データ日付で返す</param>
    ''' <returns></returns>
    ''' <remarks>
    '''
    ''' </remarks>
    Public Shared Function C_ChangeDateTimeChar(ByVal InStr As Object, ByRef AnsStr As String, ByRef AnsStrdate As Date) As Boolean

        Dim strChk As String = String.Empty     'チェック対象データ格納変数
        '------------------------------------------------------------------
        Dim AnsDate As Date = Now

        'データ型に合わせて保持(項目の定義を判定してから)

        If TypeName(InStr) = "String" Then
            strChk = InStr.ToString
        Else
            strChk = InStr.ToString
        End If

        '------------------------------------------------------------------
        '日付のパース
        If Date.TryParse(strChk, AnsDate) = False Then

            'NG--->FALSE
            Return False

        Else
            ' 時刻までを含む
            strChk = AnsDate.ToString("yyyy/MM/dd HH:mm:ss")

            ' AnsDate comes from Date.TryParse under the current culture. In the format string, /
            ' is that culture's date separator and HH is the 24-hour clock; input holding only a
            ' date gets the time 00:00:00.
            AnsStr = strChk
            AnsStrdate = AnsDate
            ' On failure both ByRef outputs keep the caller's values, because they are written
            ' only here.
            Return True

        End If


    End Function
    ''' <summary>
    ''' Validation-only overload: the same parse as above, with the parsed value discarded.
    ''' </summary>
    Public Shared Function C_ChangeDateTimeChar(ByVal InStr As Object) As Boolean

        Dim strChk As String = String.Empty     'チェック対象データ格納変数
        '------------------------------------------------------------------
        Dim AnsDate As Date = Now

        'データ型に合わせて保持(項目の定義を判定してから)

        If TypeName(InStr) = "String" Then
            strChk = InStr.ToString
        Else
            strChk = InStr.ToString
        End If

        '------------------------------------------------------------------
        '日付のパース
        If Date.TryParse(strChk, AnsDate) = False Then

            'NG--->FALSE
            Return False

        Else

            Return True

        End If


    End Function
    '====================================================================
    'UT-012-02 ADD-END 2010.01.19
    '
    ' ここまで:指定された日付＋時間を返す
    '
    '====================================================================
#End Region

#Region "半角入力チェック"

    '====================================================================
    'UT-013-02 ADD-START 2010.01.19
    '
    ' ここから:全角文字列入力チェック
    '
    '====================================================================
    ''' <summary>
    ''' 全角文字列入力チェック
    ''' 半角文字を含まないこと
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckWide(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字

        Dim ChkPattern As String    'チェック文字パターン

        '------------------------------------------------------------------
        'データチェック
        ChkString = sValue

        'EX_HANKAKU_ONLY:半角文字
        '半角文字を含まないこと

        ChkPattern = EX_HANKAKU_ONLY
        ' EX_HANKAKU_ONLY is not anchored, so IsMatch is True as soon as one half-width character
        ' occurs anywhere. Example: ＡＢC fails because of the final C, while ＡＢＣ passes; an empty
        ' string has no match and passes, and Nothing makes IsMatch throw ArgumentNullException.
        Dim reghan As New Regex(ChkPattern)

        'チェック
        If reghan.IsMatch(ChkString) Then
            Return False
        End If
        Return True

    End Function
    '====================================================================
    'UT-013-02 ADD-START 2010.01.19
    '
    ' ここまで:全角文字列入力チェック
    '
    '====================================================================
#End Region

#Region "全角入力チェック"

    '====================================================================
    'UT-013-02 ADD-START 2010.01.19
    '
    ' ここから:半角文字列入力チェック
    '
    '====================================================================
    ''' <summary>
    ''' 半角文字列入力チェック
    ''' 半角文字（半角カナ含む）
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckNarrow(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック
        ChkString = sValue

        '半角文字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' The pattern is tested against one character at a time, so the unanchored class acts as
        ' an every-character test: the first character outside it returns False. Len returns 0 for
        ' Nothing, so Nothing and an empty string both pass.
        ChkPattern = EX_HANKAKU_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)
            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    '====================================================================
    'UT-013-02 ADD-START 2010.01.19
    '
    ' ここまで:半角文字列入力チェック
    '
    '====================================================================
#End Region

#Region "半角数値入力チェック"
    ''' <summary>
    ''' 半角文字列数字チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckNarrowNum(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角数字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' ASCII digits 0 to 9 only; full-width digits fail the per-character test.
        ChkPattern = EX_NUM_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)
            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next

        '数値に変換できるかをチェック
        If Not IsNumeric(ChkString) Then
            ' Reached only when every character is an ASCII digit, so in practice this rejects the
            ' empty string, which IsNumeric does not accept.
            Return False
        End If

        Return True


    End Function

    ''' <summary>
    ''' 半角文字列数字チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <param name="pRetdcValue">変換後の数値</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckNarrowNum(ByVal sValue As String, ByRef pRetdcValue As Decimal) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角数字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ChkPattern = EX_NUM_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)
            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next

        '数値に変換できるかをチェック
        If Not IsNumeric(ChkString) Then
            Return False
        Else
            ' pRetdcValue is written only on success; leading zeros vanish in the value, so 00120
            ' gives 120.
            pRetdcValue = Decimal.Parse(ChkString)
            Return True
        End If


    End Function

    ''' <summary>
    ''' 半角文字列カナチェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckKana(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角カナのみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Space and the half-width kana block; full-width kana and ASCII letters fail.
        ChkPattern = EX_HanKana_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)
            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 半角数値入力チェック（符号・カンマ・小数点可）
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckNarrowNumeric(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角数値のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Digits plus the punctuation listed in EX_NUMERIC, checked one character at a time, so
        ' their order is not checked here.
        ChkPattern = EX_NUMERIC
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next

        '数値に変換できるかをチェック
        If Not IsNumeric(ChkString) Then
            ' IsNumeric judges the arrangement, so strings made only of allowed characters that do
            ' not form a number, such as . or --, are rejected here.
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' 半角数値入力チェック（符号・カンマ・小数点可）
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <param name="pRetdcValue">変換後の数値</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckNarrowNumeric(ByVal sValue As String, ByRef pRetdcValue As Decimal) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角数値のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ChkPattern = EX_NUMERIC
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next

        '数値に変換できるかをチェック
        If Not IsNumeric(ChkString) Then
            Return False
        Else
            ' Decimal.Parse with its default style accepts a sign, thousands separators and a
            ' decimal point under the current culture.
            pRetdcValue = Decimal.Parse(ChkString)
            Return True
        End If

    End Function
    ''' <summary>
    ''' 記号・半角英小文字・数字入力チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckLowAlphaNum(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角英数字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Allowed: the ASCII symbols and space, a to z, and digits; any upper-case letter or
        ' non-ASCII character fails.
        ChkPattern = EX_LowEiSu_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 記号・半角英大文字・数字入力チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckUpAlphaNum(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角英数字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Same walk as CfCH_CheckLowAlphaNum, with A to Z in place of a to z.
        ChkPattern = EX_UpEiSu_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 記号・半角英大小文字・数字入力チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckAlphaNum(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角英数字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Symbols, both letter cases and digits together cover every printable ASCII character,
        ' the same set as DIF_OF_HANKAKU.
        ChkPattern = EX_EiSu_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 記号・半角英大小文字入力チェック 
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckAlpha(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角英字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Symbols and both letter cases; a digit is what makes this check differ from
        ' CfCH_CheckAlphaNum.
        ChkPattern = EX_Eimoji_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 記号・半角英小文字入力チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckLowAlpha(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角英小文字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Symbols and a to z only; digits and upper-case letters fail.
        ChkPattern = EX_LowEimoji_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 記号・半角英大文字入力チェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：問題なし　FALSE:範囲外
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckUpAlpha(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角英大文字のみであること

        StrLen = Len(ChkString)     '文字列数の取得

        ' Symbols and A to Z only; digits and lower-case letters fail.
        ChkPattern = EX_UpEimoji_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = False Then
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' 半角カナを含むかのチェック
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>TRUE：半角カナあり　FALSE:半角カナなし
    ''' </returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CheckKana_Ari(ByVal sValue As String) As Boolean

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '半角カナを含むこと

        StrLen = Len(ChkString)     '文字列数の取得

        ' Returns True at the first match. Because EX_HanKana_ONLY includes the space, a string
        ' holding a half-width space and no kana also yields True; an empty string yields False.
        ChkPattern = EX_HanKana_ONLY
        reghan = New Regex(ChkPattern)
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = True Then
                Return True
            End If
        Next
        Return False

    End Function
    ''' <summary>
    ''' 英字の文字数を数える
    ''' </summary>
    ''' <param name="sValue">チェックデータ</param>
    ''' <returns>英字の文字数</returns>
    ''' <remarks>
    ''' <para>作成日：2009.11.22</para>
    ''' <para>任意のデータのチェックを行う。</para>
    ''' </remarks>
    Public Shared Function CfCH_CntAlpha(ByVal sValue As String) As Integer

        '------------------------------------------------------------------
        'データ定義

        Dim ChkString As String     'チェック対象文字
        Dim ChkChar As String       'チェック対象文字データ

        Dim StrLen As Integer       '文字列
        Dim ChkPattern As String    'チェック文字パターン
        Dim reghan As Regex         '    
        Dim i As Integer            ' 文字列長

        '------------------------------------------------------------------
        'データチェック

        ChkString = sValue

        '英字の数を数える

        StrLen = Len(ChkString)     '文字列数の取得

        ' ASCII letter class tested per character, so each letter adds one: AB12c gives 3, and
        ' full-width letters are not counted.
        ChkPattern = EX_ALPHA
        reghan = New Regex(ChkPattern)

        Dim intCount As Integer = 0
        For i = 1 To StrLen
            ChkChar = Mid(ChkString, i, 1)

            'チェック
            If reghan.IsMatch(ChkChar) = True Then
                intCount = intCount + 1
            End If
        Next
        Return intCount
    End Function
#End Region

#Region "数字の長さのチェック"

    ''' <summary>
    ''' 数字の長さのチェック
    ''' </summary>
    ''' <param name="psTarget">チェックする文字列</param>
    ''' <param name="piLenOfInt">数値の長さ</param>
    ''' <param name="piLenOfDec">小数点以下の長さ（省略可）</param>
    ''' <returns>True:正常 False:エラー</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function CfCH_CheckNumLength(ByVal psTarget As String, _
                                                         ByRef piLenOfInt As Integer, _
                                                         Optional ByRef piLenOfDec As Integer = 0) As Boolean

        ' Nothing and empty are accepted because blank input is allowed; the length rule applies
        ' only to non-empty text.
        If String.IsNullOrEmpty(psTarget) = True Then
            'スペースは許可するため、ここでチェックはしない
            Return True
        End If

        If CheckNumLength(psTarget, piLenOfInt, piLenOfDec) = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 数字の長さのチェック(個別)
    ''' </summary>
    ''' <param name="psTarget">チェックする文字列</param>
    ''' <param name="piLenOfInt">数値の長さ</param>
    ''' <param name="piLenOfDec">小数点以下の長さ（省略可）</param>
    ''' <returns>True:正常 False:エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function CheckNumLength(ByVal psTarget As String, _
                                          ByRef piLenOfInt As Integer, _
                                          Optional ByRef piLenOfDec As Integer = 0) As Boolean

        Dim lsRegex As String = String.Empty

        '正規表現用に文字列作成
        If piLenOfInt = 0 Then
            ' An integer length of zero means no limit, so any text passes, even text with
            ' non-digits.
            Return True
        Else
            ' Anchored pattern built from the limits. Example: piLenOfInt 3 and piLenOfDec 2 give
            ' ^\d{1,3}(\.\d{1,2})?$, which accepts 123 and 123.45 but rejects 1234, 12. and -1.
            ' With no decimal limit, a dot is not allowed at all.
            lsRegex = "^\d{1," & piLenOfInt.ToString & "}"
        End If

        If piLenOfDec <> 0 Then
            lsRegex = lsRegex & "(\.\d{1," & piLenOfDec.ToString & "})?"
        End If

        lsRegex = lsRegex & "$"

        Dim lRege As Regex = New Regex(lsRegex)

        ' \d in .NET matches any Unicode decimal digit, so full-width digits also satisfy the
        ' pattern.
        Return lRege.IsMatch(psTarget)

    End Function
#End Region

#Region "チェックデジット付加処理"

    ''' <summary>チェックデジット付加処理</summary>
    ''' <param name="pJanCd"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CfCH_AddCheckDegit(ByVal pJanCd As String) As String
        '------------------------------------------------------------------
        'データ定義
        Dim ChkJanCd As String
        Dim tmpJanCd As String
        '----------
        Dim ChkJanChar As String
        ' Chk starts at 0 by VB's default initialization and collects the weighted sum.
        Dim Chk As Integer
        Dim ChkDegit As Integer

        ' A 13-character code already has a check-digit position, and that digit is recomputed.
        If pJanCd.Length = PLU_MAXLEN Then
            ChkJanCd = pJanCd

        Else
            ' Padding to 12 with zeros plus a dummy 13th digit affects only the sum; the return
            ' below appends the digit to the unpadded input. So 12345 is summed as 000000012345
            ' (total 33) and returned as 123457. Input of 14 or more characters is not padded, and
            ' all its characters are summed.
            ChkJanCd = pJanCd.PadLeft(PLU_CDINDX, "0"c) & "0"
        End If

        '------------------------------------------------------------------
        '最終桁（チェックデジット位置）を除いた桁で計算する
        'データチェック
        For i = 1 To ChkJanCd.Length - 1

            ' Position i counts from 1 on the left: odd positions weigh 1, even ones 3. Example:
            ' 123456789012 sums 26 + 3 x 22 = 92, so the digit is 10 - 2 = 8, giving
            ' 1234567890128. A non-digit character makes CInt throw.
            ChkJanChar = ChkJanCd.Substring(i - 1, 1)

            'チェック 
            If i Mod 2 = 1 Then
                Chk = Chk + (1 * CInt(ChkJanChar))
            Else
                Chk = Chk + (3 * CInt(ChkJanChar))
            End If
        Next
        'チェックデジットの演算と結果
        ChkDegit = 10 - (Chk Mod 10)
        ' A sum ending in 0 would give 10, so the digit becomes 0.
        If ChkDegit = 10 Then
            ChkDegit = 0
        End If
        '作成したチェックデジットを編集する。
        tmpJanCd = CStr(ChkDegit)
        '取得したチェックデジットをJanCdの末尾にくっ付ける
        If pJanCd.Length = PLU_MAXLEN Then
            '13桁の場合は、最終桁をチェックデジットに置き換え
            Return pJanCd.Substring(0, PLU_CDINDX) & tmpJanCd

        Else
            '13桁以外は最終桁としてチェックデジットを付加
            Return pJanCd & tmpJanCd

        End If


    End Function

#End Region

#Region "// 原単価計算(個別) "

    ''' <summary>原単価計算(個別) </summary>
    ''' <param name="p丸め区分">1:十円未満切捨　2:円未満切捨　3:百円未満切捨　4:十円未満切捨　5:五円単位切捨　6:円未満四捨五入　99:小数点第三位以下切捨</param>
    ''' <param name="pSalsePrice">販売価格</param>
    ''' <param name="pCostPriceRate">原単価率(%)</param>
    ''' <param name="pCostPrice">原単価(返り値)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function C_CostPriceCalc(ByVal p丸め区分 As String, _
                                    ByVal pSalsePrice As Decimal, _
                                    ByVal pCostPriceRate As Decimal, _
                                    ByRef pCostPrice As Decimal) As Boolean


        Dim sbSQL As New StringBuilder

        Dim dRet As Decimal = 0D
        ' The rate is a percentage. Figures used below: a sale price of 1234 at 65 gives dRet
        ' 802.1.
        dRet = pSalsePrice * (pCostPriceRate / 100)


        '「原単価」=「販売単価」×「原単価率（%）」÷100

        Select Case p丸め区分
            ' Drops the yen digit, so 802.1 gives 800. Int rounds toward negative infinity, so a
            ' negative result moves away from zero.
            Case "1"
                ' 十円未満切捨
                pCostPrice = Int(Int(dRet) / 10) * 10

            Case "2"
                ' 円未満切捨
                pCostPrice = Int(dRet)

            ' Drops the tens and units: 802.1 gives 800 and 1255 gives 1200.
            Case "3"
                ' 百円未満切捨
                pCostPrice = Int(Int(dRet) / 100) * 100

            ' Same formula as case 1.
            Case "4"
                ' 十円未満切捨
                pCostPrice = Int(Int(dRet) / 10) * 10

            ' A units digit below 5 becomes 0, otherwise 5: 802.1 gives 800 and 807.3 gives 805.
            Case "5"
                ' 一の位が５未満は０、５以上は５とする
                If Int(dRet) - Int(Int(dRet) / 10) * 10 < 5 Then
                    pCostPrice = Int(Int(dRet) / 10) * 10
                Else
                    pCostPrice = Int(Int(dRet) / 10) * 10 + 5
                End If

            ' Adds 0.5 in Double and then floors, rounding halves up: 802.5 gives 803 and 802.4
            ' gives 802.
            Case "6"
                ' 円未満四捨五入
                pCostPrice = Int(Convert.ToDecimal(Convert.ToDouble(dRet) + 0.5))

            ' Keeps two decimals and drops the rest: 12.3456 gives 12.34.
            Case "99"
                ' 小数点第三位以下切捨
                pCostPrice = Int(dRet * 100) / 100

        End Select

        ' An unlisted rounding code leaves pCostPrice as the caller passed it; every path returns
        ' True.
        Return True


    End Function
#End Region

#Region "// 原単価率計算 (個別)"
    '* 原単価率は指定された有効桁数で四捨五入
    '
    ''' <summary>
    ''' 原単価率 
    ''' </summary>
    ''' <param name="pSalsePrice">販売価格</param>
    ''' <param name="pCostPrice">原単価</param>
    ''' <param name="pCostPriceRate">原単価率(%)</param>
    ''' <param name="p有効桁数">有効桁数  0～6桁</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function C_CostRateCalc(ByVal pSalsePrice As Decimal, _
                                            ByVal pCostPrice As Decimal, _
                                            ByRef pCostPriceRate As Double, _
                                            ByVal p有効桁数 As Integer) As Boolean

        ' Scale factor of 10 to the power p有効桁数, at most 1000000 within the allowed range.
        Dim iTaikaku As Integer             ' 10の有効桁数乗
        Dim d原単価率 As Double = 0         ' 原単価率(%)

        If p有効桁数 < 0 Or p有効桁数 > 6 Then
            Return False
        End If

        '10^Nを取得
        iTaikaku = System.Convert.ToInt32(Math.Pow(10, p有効桁数))

        '原単価率を算出し、有効桁数で四捨五入
        d原単価率 = Convert.ToDouble(pCostPrice / pSalsePrice * 100)
        ' Rounds half up at p有効桁数 decimals. Example: a cost of 802 over a sale price of 1234 is
        ' 64.9918...%. With 2 digits, 6499.18 + 0.5 floors to 6499, giving 64.99. A zero
        ' pSalsePrice makes the Decimal division throw DivideByZeroException on the line before.
        pCostPriceRate = Int(d原単価率 * iTaikaku + 0.5) / iTaikaku

        Return True

    End Function

#End Region

#Region "// 消費税計算(個別)"
    '* 消費税： ※端数について※		
    '* ・外税	・・	四捨五入 消費税 = 税抜金額 × 税率 / 100 税込金額 = 税抜金額 + 消費税				
    '* ・内税	・・	四捨五入 消費税 = 税込金額 × 税率 / (100 + 税率) 税抜金額 = 税込金額 - 消費税				

    ''' <summary>消費税計算 個別バージョン</summary>
    ''' <param name="pTaxKBN">1:外税　2:内税　3:非課税　4:不課税</param>
    ''' <param name="pSourceMoney">消費税計算の元となる税込・税抜金額</param>
    ''' <param name="pTaxRate">消費税を取得したい商品等の消費税率</param>
    ''' <param name="pWithTaxMoney">税込金額を返すためのパラメータ</param>
    ''' <param name="pWithoutTaxMoney">税抜き金額を返すためのパラメータ</param>
    ''' <param name="pSaleTax">消費税を返すためのパラメータ</param>
    ''' <returns>True:正常 False:エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function C_TaxMoneyCalc(ByVal pTaxKBN As String, _
                                          ByVal pSourceMoney As Decimal, _
                                          ByVal pTaxRate As Double, _
                                          ByRef pWithTaxMoney As Decimal, _
                                          ByRef pWithoutTaxMoney As Decimal, _
                                          ByRef pSaleTax As Decimal) As Boolean

        ' Negative amounts or rates are rejected before any output is written.
        If pSourceMoney < 0 Or pTaxRate < 0 Then
            Return False
        End If

        'モード取得

        Select Case pTaxKBN

            ' Outer tax is added on top. Example: 1000 at 8 gives Fix(80.0 + 0.5) = 80 and a
            ' tax-included amount of 1080; adding 0.5 before Fix rounds halves up for these
            ' non-negative values.
            Case "1"    '外税
                'Fix(V*(R/100.0)+0.5)
                pSaleTax = Convert.ToDecimal(Fix(Convert.ToDouble(pSourceMoney) * (pTaxRate / 100.0) + 0.5))
                pWithTaxMoney = pSourceMoney + pSaleTax
                pWithoutTaxMoney = pSourceMoney

            ' Inner tax is taken out of a tax-included amount. Example: 1080 at 8 gives 1080 x 8 /
            ' 108 = 80, so the amount without tax is 1000.
            Case "2"    '内税
                'Fix(V*(R/(100.0+R))+0.5)
                pSaleTax = Convert.ToDecimal(Fix(Convert.ToDouble(pSourceMoney) * (pTaxRate / (100.0 + pTaxRate)) + 0.5))
                pWithTaxMoney = pSourceMoney
                pWithoutTaxMoney = pSourceMoney - pSaleTax

            ' Exempt or untaxed: the tax is zero and both amounts equal the source.
            Case "3", "4"              '非課税・不課税
                pSaleTax = 0
                pWithTaxMoney = pSourceMoney
                pWithoutTaxMoney = pSourceMoney

        End Select

        ' An unknown pTaxKBN leaves all three outputs unchanged, yet still returns True.
        Return True

    End Function
#End Region

#Region "DataTable集計処理"
    ''' <summary>
    ''' DataTable集計処理
    ''' </summary>
    ''' <param name="dtOriginal">対象とするDataTable</param>
    ''' <param name="groupBy">集計するカラム名(任意数指定可)</param>
    ''' <returns>集計した結果のDataTable</returns>
    ''' <example>
    ''' Dim dtSum as DataTable = C_DataTableSummary(dt,"部門CD")
    ''' </example>
    Public Shared Function C_DataTableSummary(ByVal dtOriginal As DataTable, ByVal ParamArray groupBy As String()) As DataTable

        '存在チェック
        For Each s As String In groupBy
            ' Each grouping column must exist in dtOriginal; otherwise a plain Exception is thrown
            ' before anything changes.
            If Not dtOriginal.Columns.Contains(s) Then
                Throw New Exception("groupByで指定されたカラムがdtOriginalに存在しません")
            End If
        Next

        ' Clone copies the schema only, giving an empty table with the same columns for the
        ' results.
        Dim dtResult As DataTable = dtOriginal.Clone

        Dim dcPk As DataColumn() = New DataColumn(groupBy.Length - 1) {}

        Dim ix As Integer
        For ix = 0 To groupBy.Length - 1
            dcPk(ix) = dtResult.Columns(groupBy(ix))
        Next

        ' The grouping columns become the primary key, so adding a second row with the same key
        ' values throws ConstraintException.
        dtResult.PrimaryKey = dcPk
        ' The view filter is extended during the loop to hide finished groups, and it is restored
        ' after the loop.
        Dim strOrgFilter As String = dtOriginal.DefaultView.RowFilter
        ' Each pass takes the first visible row, builds a filter for its group, writes one result
        ' row and hides that group; the loop ends when no visible rows remain.
        While dtOriginal.DefaultView.Count > 0

            Dim dvGrouped As DataRowView

            '先頭の行を取得します。
            dvGrouped = dtOriginal.DefaultView(0)

            'filterを作成
            Dim sbFilter As New StringBuilder
            For Each column As String In groupBy
                If sbFilter.Length > 0 Then
                    sbFilter.Append(" AND ")
                End If
                ' Values are compared as quoted strings with apostrophes doubled; column names are
                ' inserted as given, so they must be usable bare in a filter expression.
                sbFilter.Append(String.Format("{0}='{1}'", column, dvGrouped.Row(column).ToString.Replace("'", "''")))
            Next

            'dtGroupedの行を作成
            Dim drGrouped As DataRow = dtResult.NewRow
            ' Key columns copy the group's values; every other column gets Count of that column
            ' over the matching rows, so the result holds counts, not sums. Compute applies the
            ' filter to all rows of the table, whatever the view filter hides. Example: 部門CD
            ' values A, A, B give two rows, with counts 2 and 1.
            For Each dc As DataColumn In dtResult.Columns
                If Array.IndexOf(dcPk, dc) >= 0 Then
                    '主キーのカラムの場合
                    drGrouped(dc.ColumnName) = dvGrouped.Row(dc.ColumnName)
                Else
                    'それ以外のカラムの場合
                    drGrouped(dc.ColumnName) = dtOriginal.Compute( _
                            String.Format("Count({0})", dc.ColumnName), sbFilter.ToString)
                End If
            Next

            '作成した行を追加します。
            dtResult.Rows.Add(drGrouped)

            '今回集計した行を除外します。
            If dtOriginal.DefaultView.RowFilter.Length > 0 Then
                ' The exclusion is ANDed onto any filter already on dtOriginal.DefaultView, so an
                ' existing filter limits which rows start groups. The original filter is put back
                ' after the loop.
                dtOriginal.DefaultView.RowFilter &= String.Format(" AND (Not ({0}))", sbFilter.ToString)
            Else
                ' The first hidden group needs no AND; later ones are appended, building (Not
                ' (部門CD='A')) AND (Not (部門CD='B')).
                dtOriginal.DefaultView.RowFilter &= String.Format("(Not ({0}))", sbFilter.ToString)
            End If

        End While
        dtOriginal.DefaultView.RowFilter = strOrgFilter

        ' AcceptChanges marks the new rows Unchanged, so they do not show as pending additions.
        dtResult.AcceptChanges()

        Return dtResult

    End Function
#End Region

#Region "納品提案番号取得処理"
    ''' <summary>
    ''' 納品提案番号取得処理（納品提案番号（１）は伝票番号＋チェックデジット）
    ''' （１）該当の百貨店の納品提案開始番号と納品提案終了番号を百貨店マスタより取得
    ''' （２）該当の百貨店、仕入企業事業所コードの納品提案番号を伝票番号発番テーブルより取得（排他あり）
    ''' （３）取得した納品提案番号に１加算し、基本テーブルに設定済みの納品提案終了番号以内であれば、納品提案番号＝納品提案番号＋１
    ''' （４）納品提案番号が納品提案終了番号を超えていれば納品提案開始番号とする
    ''' （５）納品提案番号へチェックデジットを設定し、納品提案番号を返却
    ''' </summary>
    ''' <param name="百貨店企業ＧＬＮ"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Cf_納品提案番号取得(ByVal 百貨店企業ＧＬＮ As String) As String

        Dim 仕入企業事業所コード As String = String.Empty
        Dim SqlStr As New StringBuilder
        Dim 納品用伝票開始番号 As Long
        Dim 納品用伝票終了番号 As Long
        Dim 伝票番号 As Long
        Dim Sql As String = String.Empty

        ' A new connection is opened on each call and closed in Finally; the counter change is
        ' written by Rs.Update on it.
        Dim CN As New ADODB.Connection
        Dim Rs As New ADODB.Recordset

        '仕入企業テーブル設定情報
        Dim dtSiires As DataTable = OBDATEC.FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()
        仕入企業事業所コード = dtSiires.Rows(0)("仕入企業事業所コード").ToString
        ' Settings come from the first row of the supplier table; an empty table throws before any
        ' connection is opened.
        Dim 仕入企業コード As String = dtSiires.Rows(0)("仕入企業コード").ToString
        dtSiires.Dispose()

        ' There is no Catch: errors reach the caller after Finally has closed what is open.
        Try
        '接続オープン 
        CN.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())

        '納品提案番号設定情報
        Sql = "SELECT 納品提案開始番号, 納品提案終了番号 FROM 百貨店企業マスタ WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "'"
        'レコード抽出クエリーの実行 
        Rs.Open(Sql, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
        '取得レコードの取得
        納品用伝票開始番号 = CLng(Rs.Fields("納品提案開始番号").Value)
        納品用伝票終了番号 = CLng(Rs.Fields("納品提案終了番号").Value)
        ' The range row must exist, because reading Fields at EOF raises an ADO error, so an
        ' unknown GLN fails here.
        Rs.Close()

        '納品提案番号抽出
        SqlStr.Append("SELECT * FROM 伝票番号発番テーブル WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        SqlStr.Append("                                                仕入企業事業所コード = '" & Replace(仕入企業事業所コード, "'", "''") & "' AND ")
        ' 番号区分 1 keeps this counter apart from the 番号区分 2 counter that Cf_仕入伝票番号取得 advances for
        ' the same GLN and office.
        SqlStr.Append("                                                番号区分 = '1'")
        Sql = SqlStr.ToString

        'レコード抽出クエリーの実行 
        Rs.Open(Sql, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic)
        '取得レコードの取得
        If Not Rs.EOF Then
            '１加算
            伝票番号 = CLng(Rs.Fields("伝票番号").Value) + 1
            ' The next number wraps around inside the master's range. Example: range 1 to 99999
            ' with 99999 stored gives 100000, past the end, so 1; a stored value below the start,
            ' such as after a range change, also restarts at the start.
            If 伝票番号 > 納品用伝票終了番号 Then
                伝票番号 = 納品用伝票開始番号
            ElseIf 伝票番号 < 納品用伝票開始番号 Then
                伝票番号 = 納品用伝票開始番号
            End If
            '伝票番号更新
            Rs.Fields("伝票番号").Value = 伝票番号
            Rs.Fields("最終更新日").Value = Now
        Else
            '伝票番号発番テーブル生成
            伝票番号 = 納品用伝票開始番号
            ' First use for this GLN and office: a counter row is created holding the start
            ' number, which is also the number returned.
            Rs.AddNew()
            Rs.Fields("百貨店企業ＧＬＮ").Value = 百貨店企業ＧＬＮ
            Rs.Fields("仕入企業事業所コード").Value = 仕入企業事業所コード
            Rs.Fields("番号区分").Value = "1"
            Rs.Fields("伝票番号").Value = 伝票番号
            Rs.Fields("初回作成日").Value = Now
            Rs.Fields("最終更新日").Value = Now
        End If
        ' Writes the edited or new row through the dynamic cursor opened with adLockPessimistic.
        Rs.Update()
        Rs.Close()

        '接続クローズ 
        CN.Close()
        Finally
            ' If an error left the recordset open during an edit or AddNew, CancelUpdate discards
            ' the pending change before Close, so Close does not write it.
            If Rs.State <> ObjectStateEnum.adStateClosed Then
                If Rs.EditMode <> EditModeEnum.adEditNone Then Rs.CancelUpdate()
                Rs.Close()
            End If
            If CN.State <> ObjectStateEnum.adStateClosed Then CN.Close()
        End Try

        If 百貨店企業ＧＬＮ = 高島屋ＧＬＮ Then
            ' Format: 0, the supplier code, the number as at least five digits, then the check
            ' digit from the method below that weights digits from the right. Example: supplier
            ' code 1234 and number 42 give 0123400042 plus digit 2, that is 01234000422.
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        ElseIf 百貨店企業ＧＬＮ = そごう西武ＧＬＮ Then
            ' Five-digit number followed by 01, with no check digit.
            Return (Format(伝票番号, "00000") & "01")

        ElseIf 百貨店企業ＧＬＮ = 京王ＧＬＮ Then
            ' Same construction as for the first GLN constant.
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        ElseIf 百貨店企業ＧＬＮ = 小田急ＧＬＮ Then
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        ElseIf 百貨店企業ＧＬＮ = 近鉄ＧＬＮ Then
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        Else
            ' Any other GLN, including the third constant declared at the top: office code
            ' followed by the five-digit number, with no check digit.
            Return (仕入企業事業所コード & Format(伝票番号, "00000"))
        End If

    End Function

    ''' <summary>
    ''' 納品提案番号（２、３、・・・）取得処理（伝票番号＋枝番）
    ''' 次に発番される伝票番号を元に枝番付きの番号を返却する（更新はしない）。
    ''' 戻りは文字列０埋７桁以上
    ''' </summary>
    ''' <param name="百貨店企業ＧＬＮ"></param>
    ''' <param name="表示番号">納品提案枝番（画面の表示）</param>
    ''' <returns>納品提案枝番番号</returns>
    ''' <remarks></remarks>
    Public Shared Function Cf_納品提案番号枝番取得(ByVal 百貨店企業ＧＬＮ As String, ByVal 表示番号 As String) As String

        Dim 仕入企業事業所コード As String = String.Empty
        Dim SqlStr As New StringBuilder
        Dim 納品用伝票開始番号 As Long
        Dim 納品用伝票終了番号 As Long
        Dim 伝票番号 As Long
        Dim Sql As String = String.Empty
        ' Same read path as Cf_納品提案番号取得, but nothing is written, so the number is the one the next
        ' issuing call would give, provided no other call advances the counter first.
        Dim CN As New ADODB.Connection
        Dim Rs As New ADODB.Recordset

        '仕入企業テーブル設定情報
        Dim dtSiires As DataTable = OBDATEC.FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()
        仕入企業事業所コード = dtSiires.Rows(0)("仕入企業事業所コード").ToString
        Dim 仕入企業コード As String = dtSiires.Rows(0)("仕入企業コード").ToString
        dtSiires.Dispose()

        Try
        '接続オープン 
        CN.Open(OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列())

        '納品提案番号設定情報
        Sql = "SELECT 納品提案開始番号, 納品提案終了番号 FROM 百貨店企業マスタ WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "'"
        'レコード抽出クエリーの実行 
        Rs.Open(Sql, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
        '取得レコードの取得
        納品用伝票開始番号 = CLng(Rs.Fields("納品提案開始番号").Value)
        納品用伝票終了番号 = CLng(Rs.Fields("納品提案終了番号").Value)
        Rs.Close()

        '納品提案番号抽出
        SqlStr.Append("SELECT * FROM 伝票番号発番テーブル WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        SqlStr.Append("                                                仕入企業事業所コード = '" & Replace(仕入企業事業所コード, "'", "''") & "' AND ")
        SqlStr.Append("                                                番号区分 = '1'")
        Sql = SqlStr.ToString

        'レコード抽出クエリーの実行 
        Rs.Open(Sql, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic)
        '取得レコードの取得
        If Not Rs.EOF Then
            '１加算
            伝票番号 = CLng(Rs.Fields("伝票番号").Value) + 1
            ' Same wrap rule as the issuing method; a missing counter row predicts the start
            ' number.
            If 伝票番号 > 納品用伝票終了番号 Then
                伝票番号 = 納品用伝票開始番号
            ElseIf 伝票番号 < 納品用伝票開始番号 Then
                伝票番号 = 納品用伝票開始番号
            End If
        Else
            '伝票番号発番テーブル未作成
            伝票番号 = 納品用伝票開始番号
        End If
        ' The recordset is closed without Update, so the pessimistic open here only reads.
        Rs.Close()


        '接続クローズ 
        CN.Close()
        Finally
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            If CN.State <> ObjectStateEnum.adStateClosed Then CN.Close()
        End Try

        ' Pads with leading zeros to at least seven digits; longer numbers keep all their digits.
        Return 枝番更新(伝票番号, 表示番号).ToString("0000000")

    End Function
    ''' <summary>表示番号に1を加算、末尾が99の場合は2を加算</summary>
    ''' <param name="denpyou">伝票番号</param>
    ''' <param name="hyouji">表示番号（空の時は伝票番号＋01）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function 枝番更新(ByVal denpyou As Long, ByVal hyouji As String) As Long

        ' hyouji must not be Nothing, since its Length is read before any test.
        Dim iketa As Integer = hyouji.Length

        ' With no branch number yet, the result is the slip number with 01 appended: 42 gives
        ' 4201, which the caller shows as 0004201.
        If hyouji = "denpyou number" _
                Or hyouji = String.Empty Then
            Return Long.Parse(denpyou.ToString & "01")

        End If

        iketa = hyouji.Length


        ' Otherwise denpyou is ignored and the shown number is advanced; an ending of 99 skips 00,
        ' so 4299 gives 4301. hyouji needs at least two characters here, or Substring throws
        ' ArgumentOutOfRangeException, and it must parse as a Long.
        If hyouji.Substring(iketa - 2) = "99" Then
            Return Long.Parse(hyouji) + 2
        End If

        ' Plain case: 4201 gives 4202.
        Return Long.Parse(hyouji) + 1

    End Function

#End Region

#Region "//仕入伝票番号取得処理"

    ''' <summary>
    ''' 仕入伝票番号取得処理
    ''' （１）該当の百貨店の納品提案開始番号と納品提案終了番号を百貨店マスタより取得
    ''' （２）該当の百貨店、仕入企業事業所コードの仕入伝票番号を伝票番号発番テーブルより取得（排他あり）
    ''' （３）取得した番号に１加算し、終了番号以内であれば、番号＝番号＋１
    ''' （４）番号が終了番号を超えていれば開始番号とする
    ''' （５）チェックデジットを設定し、仕入伝票番号を返却
    ''' </summary>
    ''' <param name="CN">接続</param>
    ''' <param name="百貨店企業ＧＬＮ"></param>
    ''' <param name="仕入企業事業所コード"></param>
    ''' <returns>仕入伝票番号</returns>
    Public Shared Function Cf_仕入伝票番号取得(ByVal CN As ADODB.Connection, _
                                        ByVal 百貨店企業ＧＬＮ As String, _
                                        ByVal 仕入企業事業所コード As String) As String

        Dim SqlStr As New StringBuilder
        Dim 仕入伝票開始番号 As Long
        Dim 仕入伝票終了番号 As Long
        Dim 伝票番号 As Long
        ' CN belongs to the caller: it must already be open, and it is neither opened nor closed
        ' here.
        Dim Sql As String = String.Empty
        'ADO関連
        Dim Rs As New ADODB.Recordset

        '仕入企業テーブル設定情報
        Dim dtSiires As DataTable = OBDATEC.FW.SystemInfo.clsAppConfig.Get仕入企業テーブル()
        ' Only the supplier code is read from the settings; the office code is a parameter here.
        Dim 仕入企業コード As String = dtSiires.Rows(0)("仕入企業コード").ToString
        dtSiires.Dispose()

        '納品提案番号設定情報
        Sql = "SELECT 納品提案開始番号, 納品提案終了番号 FROM 百貨店企業マスタ WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "'"
        'レコード抽出クエリーの実行 
        Rs.Open(Sql, CN, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
        '取得レコードの取得
        If Not Rs.EOF Then
            仕入伝票開始番号 = CLng(Rs.Fields("納品提案開始番号").Value)
            仕入伝票終了番号 = CLng(Rs.Fields("納品提案終了番号").Value)
        End If
        ' A missing master row leaves both bounds at 0, so the wrap rule below always yields 0 for
        ' this GLN.
        Rs.Close()

        '仕入伝票番号抽出
        SqlStr.Append("SELECT * FROM 伝票番号発番テーブル WHERE 百貨店企業ＧＬＮ = '" & Replace(百貨店企業ＧＬＮ, "'", "''") & "' AND ")
        SqlStr.Append("                                                仕入企業事業所コード = '" & Replace(仕入企業事業所コード, "'", "''") & "' AND ")
        ' 番号区分 2 is the purchase-slip counter, kept apart from the 番号区分 1 proposal counter.
        SqlStr.Append("                                                番号区分 = '2'")
        Sql = SqlStr.ToString

        'レコード抽出クエリーの実行 
        Rs.Open(Sql, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic)

        '取得レコードの取得
        If Not Rs.EOF Then
            '１加算
            伝票番号 = CLng(Rs.Fields("伝票番号").Value) + 1
            ' Same wrap as the proposal counter: past the end or below the start, the number
            ' restarts at the start.
            If 伝票番号 > 仕入伝票終了番号 Then
                伝票番号 = 仕入伝票開始番号
            ElseIf 伝票番号 < 仕入伝票開始番号 Then
                伝票番号 = 仕入伝票開始番号
            End If
            '伝票番号更新
            Rs.Fields("伝票番号").Value = 伝票番号
            Rs.Fields("最終更新日").Value = Now
        Else
            '伝票番号発番テーブル生成
            伝票番号 = 仕入伝票開始番号
            ' First purchase slip for this GLN and office: a 番号区分 2 row is created at the start
            ' number.
            Rs.AddNew()
            Rs.Fields("百貨店企業ＧＬＮ").Value = 百貨店企業ＧＬＮ
            Rs.Fields("仕入企業事業所コード").Value = 仕入企業事業所コード
            Rs.Fields("番号区分").Value = "2"
            Rs.Fields("伝票番号").Value = 伝票番号
            Rs.Fields("初回作成日").Value = Now
            Rs.Fields("最終更新日").Value = Now
        End If
        ' Writes the new or advanced counter through the pessimistic cursor.
        Rs.Update()
        Rs.Close()

        ' Formats as in Cf_納品提案番号取得, except that the fifth GLN constant has no branch here and
        ' takes the default office-code format.
        If 百貨店企業ＧＬＮ = 高島屋ＧＬＮ Then
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        ElseIf 百貨店企業ＧＬＮ = そごう西武ＧＬＮ Then
            Return (Format(伝票番号, "00000") & "01")

        ElseIf 百貨店企業ＧＬＮ = 京王ＧＬＮ Then
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        ElseIf 百貨店企業ＧＬＮ = 小田急ＧＬＮ Then
            Return (CfCH_AddCheckDegit_高島屋("0" & 仕入企業コード & Format(伝票番号, "00000")))

        Else
            Return (仕入企業事業所コード & Format(伝票番号, "00000"))
        End If

    End Function
    ''' <summary>
    ''' チェックデジットを生成
    ''' </summary>
    ''' <param name="納品提案番号CD無">チェックデジット無しの番号</param>
    ''' <returns>チェックデジット付きの番号</returns>
    Public Shared Function CfCH_AddCheckDegit_高島屋(ByVal 納品提案番号CD無 As String) As String
        '                                 
        Dim Chk As Integer
        Dim ChkDegit As Integer

        '仮に0を付けて、桁揃え
        Dim tmp As String = 納品提案番号CD無 & "0"

        '右端（チェックデジット位置）を除き、右から順に重み1,3を交互に掛けて合計する
        For i = tmp.Length - 1 To 1 Step -1
            ' Walks the data digits from right to left; the appended 0 takes the check position
            ' and is never summed.
            Dim ChkJanChar = tmp.Substring(i - 1, 1)

            'チェック 
            If ((tmp.Length - i) + 1) Mod 2 = 1 Then
                ' The digit next to the check position weighs 3 and weights alternate 1, 3
                ' leftwards. Example: 0123400042 sums 0+3+2+9+4+0+0+0+4+6 = 28, giving digit 2 and
                ' 01234000422.
                Chk = Chk + CInt(ChkJanChar)
            Else
                Chk = Chk + (CInt(ChkJanChar) * 3)
            End If
        Next
        'チェックデジットの演算と結果
        ChkDegit = 10 - (Chk Mod 10)
        ' A sum ending in 0 gives digit 0 rather than 10.
        If ChkDegit = 10 Then
            ChkDegit = 0
        End If
        '取得したチェックデジットを末尾にくっ付ける
        Return (納品提案番号CD無 & CStr(ChkDegit))
    End Function

#End Region

#Region "オーバーチェック"


    ''' <summary>
    ''' 伝票の明細行数のオーバーチェック
    ''' </summary>
    ''' <param name="pdtTarget"></param>
    ''' <param name="psHSyohinColNm"></param>
    ''' <param name="psTrjkColNm"></param>
    ''' <param name="PsGentankaColNm"></param>
    ''' <param name="psBaitankaColNm"></param>
    ''' <param name="psDenpyoKeisiki"></param>
    ''' <param name="piDenpyoMaxCnt"></param>
    ''' <param name="psDenpyoSyuyakuHouhou"></param>
    ''' <param name="psInputKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsOverDenpyoNum(ByVal pdtTarget As DataTable, _
                                           ByVal psHSyohinColNm As String, _
                                           ByVal psTrjkColNm As String, _
                                           ByVal PsGentankaColNm As String, _
                                           ByVal psBaitankaColNm As String, _
                                           ByVal psDenpyoKeisiki As String, _
                                           ByVal piDenpyoMaxCnt As Integer, _
                                           ByVal psDenpyoSyuyakuHouhou As String, _
                                           ByVal psInputKbn As String) As Boolean


        Dim ldtTMP As DataTable = Nothing           '一時データテーブル
        Dim lsNewGroupField() As String = Nothing   '一時データテーブルのグルーピングフィールド



        ' The shared flag is cleared on every call and set only when the count equals the limit,
        ' so it describes the latest call alone. Being Shared, it is common to every caller of the
        ' class.
        IsEQ_MAXDenpyoNum = False


        ' Forms 01 and 03 count the rows as given.
        If psDenpyoKeisiki = "03" Then
            ldtTMP = pdtTarget
        End If

        If psDenpyoKeisiki = "01" Then
            ldtTMP = pdtTarget
        End If

        If psDenpyoKeisiki = "02" Then

            ' Form 02 with input J and method D counts distinct combinations of product, code,
            ' cost and price, since such rows merge into one line. Example: 5 rows, two of which
            ' share all four values, count as 4.
            If psInputKbn = "J" And psDenpyoSyuyakuHouhou = "D" Then
                '登録対象の商品をマージする。
                '**************************************************************
                lsNewGroupField = New String(3) {}
                lsNewGroupField(0) = psHSyohinColNm
                lsNewGroupField(1) = psTrjkColNm
                lsNewGroupField(2) = PsGentankaColNm
                lsNewGroupField(3) = psBaitankaColNm

                ' Copy leaves pdtTarget and its DefaultView untouched; ToTable with distinct True
                ' keeps only the four listed columns.
                ldtTMP = pdtTarget.Copy.DefaultView.ToTable("oSamTbl", True, lsNewGroupField)
            Else
                ldtTMP = pdtTarget
            End If
        End If

        ' Form 02 compares with piDenpyoMaxCnt; hitting it exactly sets the flag only when the
        ' method is not D.
        If psDenpyoKeisiki = "02" Then
            If ldtTMP.Rows.Count = piDenpyoMaxCnt Then
                If psDenpyoSyuyakuHouhou = "D" Then
                    IsEQ_MAXDenpyoNum = False

                Else
                    IsEQ_MAXDenpyoNum = True
                End If
            End If
            ' More rows than the limit gives the overflow result, True.
            If ldtTMP.Rows.Count > piDenpyoMaxCnt Then
                Return True
            End If
        ElseIf psDenpyoKeisiki = "03" Then
            ' Form 03 uses the same limit, and an exact hit always sets the flag.
            If ldtTMP.Rows.Count = piDenpyoMaxCnt Then
                IsEQ_MAXDenpyoNum = True
            End If
            If ldtTMP.Rows.Count > piDenpyoMaxCnt Then
                Return True
            End If
        Else
            '(最大行数は999)
            If ldtTMP.Rows.Count = 999 Then
                IsEQ_MAXDenpyoNum = True
            End If

            ' Any other form uses a fixed limit of 999. A form other than 01, 02 or 03 leaves
            ' ldtTMP Nothing, so reading Rows throws NullReferenceException.
            If ldtTMP.Rows.Count > 999 Then

                Return True
            End If
        End If

        ' At or below the limit the result is False, with the flag as set above.
        Return False

    End Function

    ''' <summary>
    ''' 既存データを加えた明細行数のオーバーチェック
    ''' </summary>
    ''' <param name="pdtTarget"></param>
    ''' <param name="pdtOldTarget"></param>
    ''' <param name="pdcHSyohinCol"></param>
    ''' <param name="pdcTrjkcol"></param>
    ''' <param name="pdcGentanka"></param>
    ''' <param name="pdcBaitanka"></param>
    ''' <param name="psDenpyoKeisiki"></param>
    ''' <param name="piDenpyoMaxCnt"></param>
    ''' <param name="psDenpyoSyuyakuHouhou"></param>
    ''' <param name="psInputType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsOverDenpyoNum(ByVal pdtTarget As DataTable, _
                                           ByVal pdtOldTarget As Object, _
                                           ByVal pdcHSyohinCol As DataColumn, _
                                           ByVal pdcTrjkcol As DataColumn, _
                                           ByVal pdcGentanka As DataColumn, _
                                           ByVal pdcBaitanka As DataColumn, _
                                           ByVal psDenpyoKeisiki As String, _
                                           ByVal piDenpyoMaxCnt As Integer, _
                                           ByVal psDenpyoSyuyakuHouhou As String, _
                                           ByVal psInputType As String) As Boolean


        Dim ldtTMP As DataTable = Nothing           '一時データテーブル
        Dim ldtTarget As DataTable = Nothing        '元データテーブル
        ' Works on a copy, so imported rows never reach the caller's table.
        ldtTarget = pdtTarget.Copy


        'データテーブル分類
        ldtTMP = TryCast(pdtOldTarget, DataTable)

        If Not pdtOldTarget Is Nothing Then
            For Each ldrwADD As DataRow In ldtTMP.Rows
                ' ImportRow copies each row, matching values to ldtTarget's columns by name, so
                ' registered rows count toward the same limit.
                ldtTarget.ImportRow(ldrwADD)
            Next
        End If

        ' Delegates using column names, so IsEQ_MAXDenpyoNum then reflects this combined table.
        Return IsOverDenpyoNum(ldtTarget, pdcHSyohinCol.ColumnName, pdcTrjkcol.ColumnName, pdcGentanka.ColumnName, pdcBaitanka.ColumnName, psDenpyoKeisiki, piDenpyoMaxCnt, psDenpyoSyuyakuHouhou, psInputType)

    End Function

    ''' <summary>
    ''' 百貨店での納品書画面の明細行数オーバーチェック（店舗毎）
    ''' </summary>
    ''' <param name="pdtTarget">検査対象のデータテーブル（現在のメイングリッドのデータテーブル）</param>
    ''' <param name="pdtOldTbl">登録済みの納品書データ</param>
    ''' <param name="plstTenpoLst">該当の百貨店の店一覧</param>
    ''' <param name="pdcHSyohinCol">商品コード該当フィールド</param>
    ''' <param name="pdcTrjkcol">取引先特売コード該当フィールド</param>
    ''' <param name="pdcGentanka">原単価該当フィールド</param>
    ''' <param name="pdcBaitanka">売上単価該当フィールド</param>
    ''' <param name="psDenpyoKeisiki">伝票形式</param>
    ''' <param name="piDenpyoMaxCnt">最大行数</param>
    ''' <param name="psDenpyoSyuyakuHouhou">伝票集約方法</param>
    ''' <param name="psInputKbn"></param>
    ''' <returns>チェックＯＫ:False　NG:True</returns>
    ''' <remarks></remarks>
    Public Shared Function IsOverDenpyoNum(ByVal pdtTarget As DataTable, _
                                           ByVal pdtOldTbl As Object, _
                                           ByVal plstTenpoLst As List(Of String), _
                                           ByVal pdcHSyohinCol As DataColumn, _
                                           ByVal pdcTrjkcol As DataColumn, _
                                           ByVal pdcGentanka As DataColumn, _
                                           ByVal pdcBaitanka As DataColumn, _
                                           ByVal psDenpyoKeisiki As String, _
                                           ByVal piDenpyoMaxCnt As Integer, _
                                           ByVal psDenpyoSyuyakuHouhou As String, _
                                           ByVal psInputKbn As String) As Boolean


        Dim ldtLoadDate As DataTable = Nothing  '登録済みの納品書
        Dim ldtAddData As DataTable = Nothing   '店舗で絞り込んだ登録済みの納品書



        ' Stores are checked in list order, and the first store over its limit ends the check with
        ' True; an empty list returns False.
        For Each lsTenpo As String In plstTenpoLst
            'テンポ毎にテーブルを分割

            Dim ldvTarget As DataView = pdtTarget.Copy.DefaultView
            ' Both tables need a 百貨店店舗ＧＬＮ column; the store value is placed between quotes as
            ' given.
            ldvTarget.RowFilter = "百貨店店舗ＧＬＮ = '" & lsTenpo & "'"
            ' ToTable builds a new table holding only this store's current rows.
            Dim ldtNowTbl As DataTable = ldvTarget.ToTable()

            'データテーブル分類
            ldtLoadDate = TryCast(pdtOldTbl, DataTable)

            ' With no registered data ldtAddData stays Nothing, and the overload called below then
            ' counts only the current rows.
            If Not ldtLoadDate Is Nothing Then
                'コピーを保持する
                ldtAddData = ldtLoadDate.Copy

                'コピーから該当店舗を抽出
                Dim ldvAddTarget As DataView = ldtAddData.DefaultView
                ldvAddTarget.RowFilter = "百貨店店舗ＧＬＮ = '" & lsTenpo & "'"
                ldtAddData = ldvAddTarget.ToTable()
            End If

            ' Each call resets IsEQ_MAXDenpyoNum, so after the loop the flag describes only the
            ' last store checked.
            If IsOverDenpyoNum(ldtNowTbl, ldtAddData, pdcHSyohinCol, pdcTrjkcol, pdcGentanka, pdcBaitanka, _
                                  psDenpyoKeisiki, piDenpyoMaxCnt, psDenpyoSyuyakuHouhou, psInputKbn) Then
                Return True
            End If
        Next
        ' No store went over its limit.
        Return False
    End Function


    ''' <summary>
    ''' 明細行数のオーバーチェック（常にFalseを返す）
    ''' </summary>
    ''' <param name="pTbl">該当のＤａｔａＴａｂｌｅ</param>
    ''' <param name="cCol1"></param>
    ''' <param name="cCol2"></param>
    ''' <param name="cCol3"></param>
    ''' <param name="cCol4"></param>
    ''' <param name="cCol5"></param>
    ''' <param name="sStr"></param>
    ''' <param name="sStr2"></param>
    ''' <param name="sStr3"></param>
    ''' <returns>False</returns>
    ''' <remarks></remarks>
    Public Shared Function IsOverDenpyoNum(ByVal pTbl As DataTable, _
                                           ByVal cCol1 As DataColumn, _
                                           ByVal cCol2 As DataColumn, _
                                           ByVal cCol3 As DataColumn, _
                                           ByVal cCol4 As DataColumn, _
                                           ByVal cCol5 As DataColumn, _
                                           ByVal sStr As String, _
                                           ByVal sStr2 As Integer, _
                                           ByVal sStr3 As String) As Boolean

    End Function
#End Region


End Class
