namespace JalvoRia.VBBarCode4
{
    partial class BarCodeControl
    {
        /// @brief 必要なデザイナ変数です。
        private System.ComponentModel.IContainer components = null;

        /// @brief 使用中のリソースをすべてクリーンアップします。
        /// @param disposing マネージド リソースを破棄する場合は true。それ以外の場合は false。
        protected override void Dispose(bool disposing)
        {
            if(disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }



        /// <summary>
        /// Runs from the constructor before PropertyChange. Its BackColor and Size assignments go
        /// through this control's overrides.
        /// </summary>
        private void InitializeComponent()
        {
            this.SuspendLayout();
            
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.SystemColors.Window;
            this.Name = "BarCodeControl";
            this.Size = new System.Drawing.Size(150, 100);
            this.Paint += new System.Windows.Forms.PaintEventHandler(this.BarCodeControl_Paint);

            this.ResumeLayout(false);
        }
    }
}
