using Microsoft.VisualBasic;
using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace OBDATEC.GV.C10140
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public class frmMain : OBDATEC.FW.frmBase.frmDialogBase
	{
		
		public frmMain()
		{
			Load += new EventHandler(frmMain_Load);
			mstrSelectedGroupCd = string.Empty;
			mstrInputGroupCd = string.Empty;
			InitializeComponent();
		}

		private string mstrSelectedGroupCd;
		public string SelectedGroupCd
		{
			get
			{
				return mstrSelectedGroupCd;
			}
		}

		private string mstrInputGroupCd;
		public string InputGroupCd
		{
			set
			{
				mstrInputGroupCd = value;
			}
		}

		private void frmMain_Load(object sender, System.EventArgs e)
		{
			try
			{
				// フォームの初期化を行います
				setTitle("グループ選択");

				// 登録済みのグループをリストボックスに表示します
				OBDATEC.GV.C10140.dsDaoTableAdapters.商品マスタ_カタログ_型番TableAdapter ta = new OBDATEC.GV.C10140.dsDaoTableAdapters.商品マスタ_カタログ_型番TableAdapter();
				dsDao.商品マスタ_カタログ_型番DataTable dt = new dsDao.商品マスタ_カタログ_型番DataTable();
				ta.Fill(dt);
				Lbx_Group.DataSource = dt;
				Lbx_Group.DisplayMember = dt.グループColumn.ColumnName;
				Lbx_Group.ValueMember = dt.グループColumn.ColumnName;

				// 入力値を検索し、一致するグループがあれば反転表示します
				if (!string.IsNullOrEmpty(mstrInputGroupCd) & (Information.IsNumeric(mstrInputGroupCd)))
				{
					DataView dv = dt.Copy().DefaultView;
					dv.RowFilter = $"グループ = '{mstrInputGroupCd}'";
					if ((dv.Count > 0))
					{
						Lbx_Group.SelectedValue = mstrInputGroupCd;
					}
				}

				mstrSelectedGroupCd = string.Empty;
			}
			catch (Exception ex)
			{
				CsShowExceptionMessage(ex);
			}
		}

		private void Btn_Touroku_Click(object sender, System.EventArgs e)
		{
			try
			{
				// ボタンログ出力
				WriteBtnPushLog(sender, false);

				// グループを選択し、処理を終了します
				SelectGroup();
			}
			catch (Exception ex)
			{
				CsShowExceptionMessage(ex);
			}
		}

		private void Btn_Cancel_Click(object sender, System.EventArgs e)
		{
			try
			{
				// ボタンログ出力
				WriteBtnPushLog(sender, false);

				// 画面を閉じます
				Close();
				Dispose();
			}
			catch (Exception ex)
			{
				CsShowExceptionMessage(ex);
			}
		}

		private void Lbx_Group_DoubleClick(object sender, System.EventArgs e)
		{
			// グループを選択し、処理を終了します
			SelectGroup();
		}

		private void SelectGroup()
		{
			// グループが選択されていない場合
			if (Lbx_Group.SelectedValue == null)
			{
				CsShowErrMessage("rE1016：必須入力項目に入力されていません。", Lbx_Group.Name);
				return;
			}

			// 選択されたグループのカタログ型番で設定
			mstrSelectedGroupCd = Lbx_Group.SelectedValue.ToString();
			// 画面を終了
			Close();
			Dispose();
		}

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Lbx_Group = new System.Windows.Forms.ListBox();
			this.Btn_Touroku = new System.Windows.Forms.Button();
			this.GroupBox1 = new System.Windows.Forms.GroupBox();
			this.Btn_Cancel = new System.Windows.Forms.Button();
			this.GroupBox1.SuspendLayout();
			this.SuspendLayout();
			// 
			//Btn_Close
			// 
			this.Btn_Close.Location = new System.Drawing.Point(34, 262);
			this.Btn_Close.Visible = false;
			// 
			//Lbx_Group
			// 
			this.Lbx_Group.FormattingEnabled = true;
			this.Lbx_Group.ItemHeight = 12;
			this.Lbx_Group.Location = new System.Drawing.Point(11, 18);
			this.Lbx_Group.Name = "Lbx_Group";
			this.Lbx_Group.Size = new System.Drawing.Size(128, 148);
			this.Lbx_Group.TabIndex = 0;
			// 
			//Btn_Touroku
			// 
			this.Btn_Touroku.Font = new System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.Btn_Touroku.Location = new System.Drawing.Point(91, 198);
			this.Btn_Touroku.Name = "Btn_Touroku";
			this.Btn_Touroku.Size = new System.Drawing.Size(81, 23);
			this.Btn_Touroku.TabIndex = 3;
			this.Btn_Touroku.Text = "選択";
			this.Btn_Touroku.UseVisualStyleBackColor = true;
			// 
			//GroupBox1
			// 
			this.GroupBox1.BackColor = System.Drawing.Color.Transparent;
			this.GroupBox1.Controls.Add(this.Lbx_Group);
			this.GroupBox1.Font = new System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.GroupBox1.Location = new System.Drawing.Point(14, 12);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Size = new System.Drawing.Size(147, 171);
			this.GroupBox1.TabIndex = 0;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "登録済みグループ一覧";
			// 
			//Btn_Cancel
			// 
			this.Btn_Cancel.Font = new System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.Btn_Cancel.Location = new System.Drawing.Point(6, 198);
			this.Btn_Cancel.Name = "Btn_Cancel";
			this.Btn_Cancel.Size = new System.Drawing.Size(81, 23);
			this.Btn_Cancel.TabIndex = 2;
			this.Btn_Cancel.Text = "キャンセル";
			this.Btn_Cancel.UseVisualStyleBackColor = true;
			// 
			//frmMain
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(177, 231);
			this.Controls.Add(this.GroupBox1);
			this.Controls.Add(this.Btn_Cancel);
			this.Controls.Add(this.Btn_Touroku);
			this.Name = "frmMain";
			this.Text = "Form1";
			this.Controls.SetChildIndex(this.Btn_Touroku, 0);
			this.Controls.SetChildIndex(this.Btn_Cancel, 0);
			this.Controls.SetChildIndex(this.Btn_Close, 0);
			this.Controls.SetChildIndex(this.GroupBox1, 0);
			this.GroupBox1.ResumeLayout(false);
			this.ResumeLayout(false);

		}

		[DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		private System.ComponentModel.IContainer components;
		private ListBox _Lbx_Group;

		internal virtual ListBox Lbx_Group
		{
			get
			{
				return _Lbx_Group;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value_DoubleClick = new EventHandler(Lbx_Group_DoubleClick);
				if (_Lbx_Group != null)
				{
					_Lbx_Group.DoubleClick -= value_DoubleClick;
				}
				_Lbx_Group = value;
				if (_Lbx_Group != null)
				{
					_Lbx_Group.DoubleClick += value_DoubleClick;
				}
			}
		}

		private Button _Btn_Touroku;

		internal virtual Button Btn_Touroku
		{
			get
			{
				return _Btn_Touroku;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value_Click = new EventHandler(Btn_Touroku_Click);
				if (_Btn_Touroku != null)
				{
					_Btn_Touroku.Click -= value_Click;
				}
				_Btn_Touroku = value;
				if (_Btn_Touroku != null)
				{
					_Btn_Touroku.Click += value_Click;
				}
			}
		}

		private GroupBox _GroupBox1;

		internal virtual GroupBox GroupBox1
		{
			get
			{
				return _GroupBox1;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_GroupBox1 = value;
			}
		}

		private Button _Btn_Cancel;

		internal virtual Button Btn_Cancel
		{
			get
			{
				return _Btn_Cancel;
			}

			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler value_Click = new EventHandler(Btn_Cancel_Click);
				if (_Btn_Cancel != null)
				{
					_Btn_Cancel.Click -= value_Click;
				}
				_Btn_Cancel = value;
				if (_Btn_Cancel != null)
				{
					_Btn_Cancel.Click += value_Click;
				}
			}
		}
	}
}
