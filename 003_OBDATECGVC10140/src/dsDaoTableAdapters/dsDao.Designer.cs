extern alias DataAccess;

using OleDbConnection = DataAccess::System.Data.OleDb.OleDbConnection;
using OleDbCommand = DataAccess::System.Data.OleDb.OleDbCommand;
using OleDbDataAdapter = DataAccess::System.Data.OleDb.OleDbDataAdapter;

namespace OBDATEC.GV.C10140.dsDaoTableAdapters
{
	/// <summary>
	/// 商品マスタ_カタログ_型番 テーブルアダプタ（登録済みグループの一覧）
	/// </summary>
	[global::System.ComponentModel.DesignerCategoryAttribute("code")]
	[global::System.ComponentModel.ToolboxItem(true)]
	[global::System.ComponentModel.DataObjectAttribute(true)]
	public partial class 商品マスタ_カタログ_型番TableAdapter : global::System.ComponentModel.Component
	{
		private OleDbDataAdapter _adapter;

		private OleDbConnection _connection;

		private OleDbCommand[] _commandCollection;

		private bool _clearBeforeFill;

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		public 商品マスタ_カタログ_型番TableAdapter()
		{
			this.ClearBeforeFill = true;
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		protected internal OleDbDataAdapter Adapter
		{
			get
			{
				if ((this._adapter == null))
				{
					this.InitAdapter();
				}
				return this._adapter;
			}
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		internal OleDbConnection Connection
		{
			get
			{
				if ((this._connection == null))
				{
					this.InitConnection();
				}
				return this._connection;
			}
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		protected OleDbCommand[] CommandCollection
		{
			get
			{
				if ((this._commandCollection == null))
				{
					this.InitCommandCollection();
				}
				return this._commandCollection;
			}
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		public bool ClearBeforeFill
		{
			get { return this._clearBeforeFill; }
			set { this._clearBeforeFill = value; }
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		private void InitAdapter()
		{
			this._adapter = new OleDbDataAdapter();
			global::System.Data.Common.DataTableMapping tableMapping = new global::System.Data.Common.DataTableMapping();
			tableMapping.SourceTable = "Table";
			tableMapping.DataSetTable = "商品マスタ_カタログ_型番";
			tableMapping.ColumnMappings.Add("グループ", "グループ");
			this._adapter.TableMappings.Add(tableMapping);
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		private void InitConnection()
		{
			this._connection = new OleDbConnection();
			this._connection.ConnectionString = OBDATEC.FW.SystemInfo.clsAppConfig.GetDB接続文字列();
		}

		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		private void InitCommandCollection()
		{
			this._commandCollection = new OleDbCommand[1];
			this._commandCollection[0] = new OleDbCommand();
			this._commandCollection[0].Connection = this.Connection;
			this._commandCollection[0].CommandText = "SELECT DISTINCT グループ FROM 商品マスタ_カタログ_型番 ORDER BY グループ";
			this._commandCollection[0].CommandType = global::System.Data.CommandType.Text;
		}

		/// <summary>登録済みのグループを取得する</summary>
		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		[global::System.ComponentModel.DataObjectMethodAttribute(global::System.ComponentModel.DataObjectMethodType.Fill, true)]
		public virtual int Fill(dsDao.商品マスタ_カタログ_型番DataTable dataTable)
		{
			this.Adapter.SelectCommand = this.CommandCollection[0];
			if ((this.ClearBeforeFill == true))
			{
				dataTable.Clear();
			}
			int returnValue = this.Adapter.Fill(dataTable);
			return returnValue;
		}
	}
}
