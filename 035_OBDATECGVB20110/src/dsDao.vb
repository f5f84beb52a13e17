' Exposes the cells of a 実績明細 row as typed properties, along with helpers that test other columns
' for a database null or set them to one. Each getter reads its cell through a column object from
' the row's typed table and converts it to the declared type. A DBNull cell raises
' InvalidCastException, which the getter turns into a StrongTypingException. Setters write the
' value straight into the underlying DataRow, which keeps all state, change tracking and column
' checks. Callers must know a column holds a value, or test it with an Is...Null method, before
' reading it through a typed getter.
Option Strict Off
Option Explicit On

Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 実績明細Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every typed property below works the same way. The getter converts the cell with CType
        ''' at run time. When the cell holds DBNull, that conversion raises InvalidCastException,
        ''' which is rethrown as StrongTypingException naming the table and column. Callers handling
        ''' a missing value must therefore catch StrongTypingException, not InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーカラーコード() As String
            Get
                ' Only InvalidCastException is caught here. Any other exception from reading the
                ' cell passes out unchanged, such as the one DataRow raises when the row has been
                ' deleted.
                Try 
                    ' Indexing by the DataColumn object avoids a lookup by column name. The read
                    ' returns the row's default version, which is the proposed value while an edit
                    ' is open and the current value otherwise.
                    Return CType(Me(Me.table実績明細.メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is passed as the inner exception, so the original
                    ' conversion error stays visible in the exception chain.
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The assignment goes through the DataRow indexer, so the table's column-change
                ' events fire and the column's type and null rules are checked, and may throw,
                ' before the value is stored. An Unchanged row is then reported as Modified.
                Me(Me.table実績明細.メーカーカラーコードColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is an ordinary value and reads back as empty. Only a DBNull cell sends
        ''' the getter into the exception path, so "blank" and "missing" stay distinct here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称半角カナ() As String
            Get
                Try 
                    ' CType from Object to String uses the Visual Basic runtime conversion rather
                    ' than a plain type check, so it fails only for values that cannot be
                    ' converted to text.
                    Return CType(Me(Me.table実績明細.カラー名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラー名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' If the column sets a MaxLength, the DataRow rejects a longer string before
                ' storing it. Nothing in this setter trims or pads the text.
                Me(Me.table実績明細.カラー名称半角カナColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored text as it is, with no trimming or case change. Callers
        ''' comparing names should normalise the text themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property カラー名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.カラー名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'カラー名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.カラー名称Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This code and the column code below it are kept as plain strings. Leading zeros such as
        ''' "007" survive a round trip because no numeric conversion takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 共通サイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.共通サイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '共通サイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.共通サイズコードColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The string is stored exactly as given, and nothing in this property checks its format or
        ''' length beyond what the column itself enforces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.メーカーサイズコードColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull-to-StrongTypingException rule as the other string properties.
        ''' Reading a row created with NewRow before this column is filled throws unless the column
        ''' has a default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称半角カナ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.サイズ名称半角カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'サイズ名称半角カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.サイズ名称半角カナColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text unchanged. Any combined display text for colour and size is held
        ''' in its own column and is not built from this one here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property サイズ名称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.サイズ名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'サイズ名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.サイズ名称Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a string, so the getter performs no lookup or validation of allowed kinds. Any
        ''' text the column accepts round-trips as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 値札種別() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.値札種別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '値札種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.値札種別Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 amounts exact; for example, 1980.50 reads back as 1980.50 with no
        ''' binary rounding. The tax-excluded and tax-included prices are separate columns, and this
        ''' code never computes one from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.小売指示売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '小売指示売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The value is stored as given. Changing the tax-excluded price here leaves the
                ' tax-included column untouched, so a caller must update both to keep them
                ' consistent.
                Me(Me.table実績明細.小売指示売単価税抜Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read independently of the tax-excluded column. A DBNull cell throws
        ''' StrongTypingException even when the tax-excluded price is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 小売指示売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.小売指示売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '小売指示売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.小売指示売単価税込Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This display price is its own stored column, not derived in the getter. It shows
        ''' whatever value was last assigned, even if the source prices changed later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示用_売単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.表示用_売単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '表示用_売単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.表示用_売単価Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The markdown price is stored rather than computed. No relation to the pre-markdown price
        ''' is enforced here, so a markdown price above the original is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マークダウン後売単価税抜() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.マークダウン後売単価税抜Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'マークダウン後売単価税抜' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.マークダウン後売単価税抜Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the tax-excluded markdown price, this is written independently. Keeping the pair
        ''' consistent is the caller's job.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property マークダウン後売単価税込() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.マークダウン後売単価税込Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'マークダウン後売単価税込' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.マークダウン後売単価税込Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The display cost is stored as given and is not computed from any other column in this
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示用_原単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.表示用_原単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '表示用_原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.表示用_原単価Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal type allows fractional quantities, and nothing in this property limits their
        ''' range. Values like 2.5 or -1 are stored unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This quantity is a separate column. Setting it does not update 数量 or any other quantity
        ''' in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品提案数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品提案数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品提案数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品提案数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written without reference to the other quantities. A DBNull cell throws on
        ''' read, like every typed getter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 取引先在庫数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.取引先在庫数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '取引先在庫数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.取引先在庫数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently. This code does not check whether the order quantity is a multiple
        ''' of the order unit count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The shipped quantity is stored as given. No comparison with the order quantity is made
        ''' here, so shipping more than ordered is not rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 出荷数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.出荷数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '出荷数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.出荷数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The order unit count is a Decimal. Nothing here guards against zero, so any division by
        ''' it elsewhere must check first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注単位数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注単位数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注単位数Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The per-unit count is stored independently. This code does not derive a total quantity
        ''' from the unit count and per-unit count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 発注単位入数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.発注単位入数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '発注単位入数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.発注単位入数Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The inspected delivery quantity is a separate stored value, unrelated to the shipped
        ''' quantity as far as this property is concerned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品実検品数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品実検品数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品実検品数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品実検品数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The confirmed receipt quantity is stored as given. No link to the inspected quantity is
        ''' enforced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 納品受入確定数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.納品受入確定数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '納品受入確定数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.納品受入確定数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The corrected quantity does not overwrite 数量 or any other column. Both values remain
        ''' stored side by side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 訂正後数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.訂正後数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '訂正後数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.訂正後数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This category is held as a string. The getter does not map it to a fixed set of values,
        ''' so unexpected codes pass through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property スキャン指定区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.スキャン指定区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 'スキャン指定区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.スキャン指定区分Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The shortage category is text and the shortage quantity is a separate Decimal column.
        ''' Setting one does not set or clear the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 欠品区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.欠品区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '欠品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.欠品区分Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter throws on DBNull rather than returning zero, so a row with no recorded
        ''' shortage quantity cannot be read here without handling StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 欠品数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績明細.欠品数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '欠品数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.欠品数量Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The purchase category is stored as given, with no validation against a list of allowed
        ''' codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 仕入区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.仕入区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.仕入区分Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date maps to System.DateTime. The setter stores both date and time parts as supplied, so
        ''' a caller wanting only the day must truncate before assigning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績明細.初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.初回作成日Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last-update value is not refreshed automatically when other columns change. It holds
        ''' whatever value was last assigned to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 最終更新日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績明細.最終更新日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '最終更新日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.最終更新日Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This display text is stored, not built from the colour and size columns on read. It can
        ''' drift from them if those are edited later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 表示用_カラーサイズ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績明細.表示用_カラーサイズColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '表示用_カラーサイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.表示用_カラーサイズColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter takes a Short, so the status must fit from -32768 to 32767; a value such as
        ''' 40000 cannot even be passed in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 送受信ステータス() As Short
            Get
                Try 
                    ' The cell is converted to Short at read time. A DBNull cell is rewrapped as
                    ' StrongTypingException, just like the other columns.
                    Return CType(Me(Me.table実績明細.送受信ステータスColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '送受信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.送受信ステータスColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The input-state category is numeric, unlike the text categories above. The code does not
        ''' limit which Short values are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 入力状態区分() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績明細.入力状態区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績明細' にある列 '入力状態区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績明細.入力状態区分Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the cell for a database null without converting it. Use it before any typed read
        ''' that would otherwise throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is梱包番号Null() As Boolean
            ' DataRow.IsNull is True for a DBNull cell. An empty string or a zero is not null and
            ' returns False.
            Return Me.IsNull(Me.table実績明細.梱包番号Column)
        End Function
        
        ''' <summary>
        ''' Stores a database null explicitly, since the typed setters cannot express the absence of
        ''' a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set梱包番号Null()
            ' Convert.DBNull is the same value as DBNull.Value. The assignment still goes through
            ' the indexer's checks, so a column that disallows nulls throws here.
            Me(Me.table実績明細.梱包番号Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the cell holds DBNull, so an empty slip number stored as text
        ''' reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.仕入伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入伝票番号Null()
            ' After this call, Is仕入伝票番号Null returns True until a value is assigned to the column
            ' again.
            Me(Me.table実績明細.仕入伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller tell an unassigned display line number apart from a real one before
        ''' reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is表示用_行番号Null() As Boolean
            Return Me.IsNull(Me.table実績明細.表示用_行番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set表示用_行番号Null()
            ' Clears the display line number to a database null. This goes through the same change
            ' tracking as any other write to the row.
            Me(Me.table実績明細.表示用_行番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is納品提案行番号Null() As Boolean
            ' Returns True when no proposal line number is stored in this row.
            Return Me.IsNull(Me.table実績明細.納品提案行番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set納品提案行番号Null()
            ' The null is written through the indexer, so an Unchanged row becomes Modified after
            ' this call.
            Me(Me.table実績明細.納品提案行番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is発注伝票行番号Null() As Boolean
            ' Reports whether the order slip line number is DBNull. Check it before any typed read
            ' of that column.
            Return Me.IsNull(Me.table実績明細.発注伝票行番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set発注伝票行番号Null()
            ' Marks the order slip line number as a database null. Column-change events fire just
            ' as for a normal assignment.
            Me(Me.table実績明細.発注伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is仕入伝票行番号Null() As Boolean
            ' True only for DBNull, so a stored value of zero counts as present.
            Return Me.IsNull(Me.table実績明細.仕入伝票行番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set仕入伝票行番号Null()
            ' Assigns DBNull to the purchase slip line number. Afterwards, Is仕入伝票行番号Null reports
            ' True.
            Me(Me.table実績明細.仕入伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is出荷伝票行番号Null() As Boolean
            ' Checks the shipping slip line number for a database null without triggering any type
            ' conversion.
            Return Me.IsNull(Me.table実績明細.出荷伝票行番号Column)
        End Function
        
    End Class
    
End Class
