using System;
using System.Data;

namespace OBDATEC.GV.C10140
{
	/// <summary>
	/// グループ選択のデータセット
	/// </summary>
	/// <remarks>登録済みの型番のグループ（商品マスタ_カタログ_型番.グループ）</remarks>
	[global::System.Serializable()]
	[global::System.ComponentModel.DesignerCategoryAttribute("code")]
	[global::System.ComponentModel.ToolboxItem(true)]
	public partial class dsDao : global::System.Data.DataSet
	{
		private 商品マスタ_カタログ_型番DataTable table商品マスタ_カタログ_型番;

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		public dsDao()
		{
			this.BeginInit();
			this.DataSetName = "dsDao";
			this.table商品マスタ_カタログ_型番 = new 商品マスタ_カタログ_型番DataTable();
			base.Tables.Add(this.table商品マスタ_カタログ_型番);
			this.EndInit();
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		public 商品マスタ_カタログ_型番DataTable 商品マスタ_カタログ_型番
		{
			get { return this.table商品マスタ_カタログ_型番; }
		}

		/// <summary>
		/// 商品マスタ_カタログ_型番（グループ）のデータテーブル
		/// </summary>
		[global::System.Serializable()]
		public partial class 商品マスタ_カタログ_型番DataTable : global::System.Data.TypedTableBase<商品マスタ_カタログ_型番Row>
		{
			private global::System.Data.DataColumn columnグループ;

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public 商品マスタ_カタログ_型番DataTable()
			{
				this.TableName = "商品マスタ_カタログ_型番";
				this.BeginInit();
				this.InitClass();
				this.EndInit();
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			protected 商品マスタ_カタログ_型番DataTable(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : base(info, context)
			{
				this.InitVars();
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public global::System.Data.DataColumn グループColumn
			{
				get { return this.columnグループ; }
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public int Count
			{
				get { return this.Rows.Count; }
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public 商品マスタ_カタログ_型番Row this[int index]
			{
				get { return ((商品マスタ_カタログ_型番Row)(this.Rows[index])); }
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public override global::System.Data.DataTable Clone()
			{
				商品マスタ_カタログ_型番DataTable cln = ((商品マスタ_カタログ_型番DataTable)(base.Clone()));
				cln.InitVars();
				return cln;
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			protected override global::System.Data.DataTable CreateInstance()
			{
				return new 商品マスタ_カタログ_型番DataTable();
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			internal void InitVars()
			{
				this.columnグループ = base.Columns["グループ"];
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			private void InitClass()
			{
				this.columnグループ = new global::System.Data.DataColumn("グループ", typeof(string), null, global::System.Data.MappingType.Element);
				base.Columns.Add(this.columnグループ);
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder)
			{
				return new 商品マスタ_カタログ_型番Row(builder);
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			protected override global::System.Type GetRowType()
			{
				return typeof(商品マスタ_カタログ_型番Row);
			}
		}

		/// <summary>
		/// 商品マスタ_カタログ_型番（グループ）の行
		/// </summary>
		public partial class 商品マスタ_カタログ_型番Row : global::System.Data.DataRow
		{
			private 商品マスタ_カタログ_型番DataTable table商品マスタ_カタログ_型番;

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			internal 商品マスタ_カタログ_型番Row(global::System.Data.DataRowBuilder rb) : base(rb)
			{
				this.table商品マスタ_カタログ_型番 = ((商品マスタ_カタログ_型番DataTable)(this.Table));
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public string グループ
			{
				get
				{
					if (this.IsグループNull())
					{
						return string.Empty;
					}
					return ((string)(this[this.table商品マスタ_カタログ_型番.グループColumn]));
				}
				set { this[this.table商品マスタ_カタログ_型番.グループColumn] = value; }
			}

			[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
			public bool IsグループNull()
			{
				return this.IsNull(this.table商品マスタ_カタログ_型番.グループColumn);
			}
		}
	}
}
