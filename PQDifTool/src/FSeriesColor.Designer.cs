namespace PQDifTool
{
    partial class FSeriesColor
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.layoutControl1 = new DevExpress.XtraLayout.LayoutControl();
            this.btnCancel = new DevExpress.XtraEditors.SimpleButton();
            this.btnOK = new DevExpress.XtraEditors.SimpleButton();
            this.colorPickEdit12 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit11 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit10 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit9 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit8 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit7 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit6 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit5 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit4 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit3 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit2 = new DevExpress.XtraEditors.ColorPickEdit();
            this.colorPickEdit1 = new DevExpress.XtraEditors.ColorPickEdit();
            this.layoutControlGroup1 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.lcItem1 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem2 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem3 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem4 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem5 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem6 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem7 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem8 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem9 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem10 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem11 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcItem12 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem1 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem2 = new DevExpress.XtraLayout.LayoutControlItem();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl1)).BeginInit();
            this.layoutControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit12.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit11.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit10.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit9.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit8.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit7.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit6.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit5.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit4.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit3.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit2.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit1.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem2)).BeginInit();
            this.SuspendLayout();
            // 
            // layoutControl1
            // 
            this.layoutControl1.Controls.Add(this.btnCancel);
            this.layoutControl1.Controls.Add(this.btnOK);
            this.layoutControl1.Controls.Add(this.colorPickEdit12);
            this.layoutControl1.Controls.Add(this.colorPickEdit11);
            this.layoutControl1.Controls.Add(this.colorPickEdit10);
            this.layoutControl1.Controls.Add(this.colorPickEdit9);
            this.layoutControl1.Controls.Add(this.colorPickEdit8);
            this.layoutControl1.Controls.Add(this.colorPickEdit7);
            this.layoutControl1.Controls.Add(this.colorPickEdit6);
            this.layoutControl1.Controls.Add(this.colorPickEdit5);
            this.layoutControl1.Controls.Add(this.colorPickEdit4);
            this.layoutControl1.Controls.Add(this.colorPickEdit3);
            this.layoutControl1.Controls.Add(this.colorPickEdit2);
            this.layoutControl1.Controls.Add(this.colorPickEdit1);
            this.layoutControl1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.layoutControl1.Location = new System.Drawing.Point(0, 0);
            this.layoutControl1.Name = "layoutControl1";
            this.layoutControl1.Root = this.layoutControlGroup1;
            this.layoutControl1.Size = new System.Drawing.Size(333, 340);
            this.layoutControl1.TabIndex = 0;
            this.layoutControl1.Text = "layoutControl1";
            // 
            // btnCancel
            // 
            this.btnCancel.Location = new System.Drawing.Point(168, 300);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new System.Drawing.Size(153, 22);
            this.btnCancel.StyleController = this.layoutControl1;
            this.btnCancel.TabIndex = 17;
            this.btnCancel.Text = "Cancel";
            this.btnCancel.Click += new System.EventHandler(this.btnCancel_Click);
            // 
            // btnOK
            // 
            this.btnOK.Location = new System.Drawing.Point(12, 300);
            this.btnOK.Name = "btnOK";
            this.btnOK.Size = new System.Drawing.Size(152, 22);
            this.btnOK.StyleController = this.layoutControl1;
            this.btnOK.TabIndex = 16;
            this.btnOK.Text = "OK";
            this.btnOK.Click += new System.EventHandler(this.btnOK_Click);
            // 
            // colorPickEdit12
            // 
            this.colorPickEdit12.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit12.Location = new System.Drawing.Point(56, 276);
            this.colorPickEdit12.Name = "colorPickEdit12";
            this.colorPickEdit12.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit12.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit12.StyleController = this.layoutControl1;
            this.colorPickEdit12.TabIndex = 15;
            // 
            // colorPickEdit11
            // 
            this.colorPickEdit11.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit11.Location = new System.Drawing.Point(56, 252);
            this.colorPickEdit11.Name = "colorPickEdit11";
            this.colorPickEdit11.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit11.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit11.StyleController = this.layoutControl1;
            this.colorPickEdit11.TabIndex = 14;
            // 
            // colorPickEdit10
            // 
            this.colorPickEdit10.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit10.Location = new System.Drawing.Point(56, 228);
            this.colorPickEdit10.Name = "colorPickEdit10";
            this.colorPickEdit10.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit10.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit10.StyleController = this.layoutControl1;
            this.colorPickEdit10.TabIndex = 13;
            // 
            // colorPickEdit9
            // 
            this.colorPickEdit9.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit9.Location = new System.Drawing.Point(56, 204);
            this.colorPickEdit9.Name = "colorPickEdit9";
            this.colorPickEdit9.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit9.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit9.StyleController = this.layoutControl1;
            this.colorPickEdit9.TabIndex = 12;
            // 
            // colorPickEdit8
            // 
            this.colorPickEdit8.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit8.Location = new System.Drawing.Point(56, 180);
            this.colorPickEdit8.Name = "colorPickEdit8";
            this.colorPickEdit8.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit8.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit8.StyleController = this.layoutControl1;
            this.colorPickEdit8.TabIndex = 11;
            // 
            // colorPickEdit7
            // 
            this.colorPickEdit7.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit7.Location = new System.Drawing.Point(56, 156);
            this.colorPickEdit7.Name = "colorPickEdit7";
            this.colorPickEdit7.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit7.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit7.StyleController = this.layoutControl1;
            this.colorPickEdit7.TabIndex = 10;
            // 
            // colorPickEdit6
            // 
            this.colorPickEdit6.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit6.Location = new System.Drawing.Point(56, 132);
            this.colorPickEdit6.Name = "colorPickEdit6";
            this.colorPickEdit6.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit6.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit6.StyleController = this.layoutControl1;
            this.colorPickEdit6.TabIndex = 9;
            // 
            // colorPickEdit5
            // 
            this.colorPickEdit5.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit5.Location = new System.Drawing.Point(56, 108);
            this.colorPickEdit5.Name = "colorPickEdit5";
            this.colorPickEdit5.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit5.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit5.StyleController = this.layoutControl1;
            this.colorPickEdit5.TabIndex = 8;
            // 
            // colorPickEdit4
            // 
            this.colorPickEdit4.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit4.Location = new System.Drawing.Point(56, 84);
            this.colorPickEdit4.Name = "colorPickEdit4";
            this.colorPickEdit4.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit4.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit4.StyleController = this.layoutControl1;
            this.colorPickEdit4.TabIndex = 7;
            // 
            // colorPickEdit3
            // 
            this.colorPickEdit3.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit3.Location = new System.Drawing.Point(56, 60);
            this.colorPickEdit3.Name = "colorPickEdit3";
            this.colorPickEdit3.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit3.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit3.StyleController = this.layoutControl1;
            this.colorPickEdit3.TabIndex = 6;
            // 
            // colorPickEdit2
            // 
            this.colorPickEdit2.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit2.Location = new System.Drawing.Point(56, 36);
            this.colorPickEdit2.Name = "colorPickEdit2";
            this.colorPickEdit2.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit2.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit2.StyleController = this.layoutControl1;
            this.colorPickEdit2.TabIndex = 5;
            // 
            // colorPickEdit1
            // 
            this.colorPickEdit1.EditValue = System.Drawing.Color.Empty;
            this.colorPickEdit1.Location = new System.Drawing.Point(56, 12);
            this.colorPickEdit1.Name = "colorPickEdit1";
            this.colorPickEdit1.Properties.Buttons.AddRange(new DevExpress.XtraEditors.Controls.EditorButton[] {
            new DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)});
            this.colorPickEdit1.Size = new System.Drawing.Size(265, 20);
            this.colorPickEdit1.StyleController = this.layoutControl1;
            this.colorPickEdit1.TabIndex = 4;
            // 
            // layoutControlGroup1
            // 
            this.layoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.layoutControlGroup1.GroupBordersVisible = false;
            this.layoutControlGroup1.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.lcItem1,
            this.lcItem2,
            this.lcItem3,
            this.lcItem4,
            this.lcItem5,
            this.lcItem6,
            this.lcItem7,
            this.lcItem8,
            this.lcItem9,
            this.lcItem10,
            this.lcItem11,
            this.lcItem12,
            this.layoutControlItem1,
            this.layoutControlItem2});
            this.layoutControlGroup1.Location = new System.Drawing.Point(0, 0);
            this.layoutControlGroup1.Name = "layoutControlGroup1";
            this.layoutControlGroup1.Size = new System.Drawing.Size(333, 340);
            this.layoutControlGroup1.TextVisible = false;
            // 
            // lcItem1
            // 
            this.lcItem1.Control = this.colorPickEdit1;
            this.lcItem1.Location = new System.Drawing.Point(0, 0);
            this.lcItem1.Name = "lcItem1";
            this.lcItem1.Size = new System.Drawing.Size(313, 24);
            this.lcItem1.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem2
            // 
            this.lcItem2.Control = this.colorPickEdit2;
            this.lcItem2.Location = new System.Drawing.Point(0, 24);
            this.lcItem2.Name = "lcItem2";
            this.lcItem2.Size = new System.Drawing.Size(313, 24);
            this.lcItem2.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem3
            // 
            this.lcItem3.Control = this.colorPickEdit3;
            this.lcItem3.Location = new System.Drawing.Point(0, 48);
            this.lcItem3.Name = "lcItem3";
            this.lcItem3.Size = new System.Drawing.Size(313, 24);
            this.lcItem3.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem4
            // 
            this.lcItem4.Control = this.colorPickEdit4;
            this.lcItem4.Location = new System.Drawing.Point(0, 72);
            this.lcItem4.Name = "lcItem4";
            this.lcItem4.Size = new System.Drawing.Size(313, 24);
            this.lcItem4.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem5
            // 
            this.lcItem5.Control = this.colorPickEdit5;
            this.lcItem5.Location = new System.Drawing.Point(0, 96);
            this.lcItem5.Name = "lcItem5";
            this.lcItem5.Size = new System.Drawing.Size(313, 24);
            this.lcItem5.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem5.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem6
            // 
            this.lcItem6.Control = this.colorPickEdit6;
            this.lcItem6.Location = new System.Drawing.Point(0, 120);
            this.lcItem6.Name = "lcItem6";
            this.lcItem6.Size = new System.Drawing.Size(313, 24);
            this.lcItem6.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem7
            // 
            this.lcItem7.Control = this.colorPickEdit7;
            this.lcItem7.Location = new System.Drawing.Point(0, 144);
            this.lcItem7.Name = "lcItem7";
            this.lcItem7.Size = new System.Drawing.Size(313, 24);
            this.lcItem7.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem8
            // 
            this.lcItem8.Control = this.colorPickEdit8;
            this.lcItem8.Location = new System.Drawing.Point(0, 168);
            this.lcItem8.Name = "lcItem8";
            this.lcItem8.Size = new System.Drawing.Size(313, 24);
            this.lcItem8.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem9
            // 
            this.lcItem9.Control = this.colorPickEdit9;
            this.lcItem9.Location = new System.Drawing.Point(0, 192);
            this.lcItem9.Name = "lcItem9";
            this.lcItem9.Size = new System.Drawing.Size(313, 24);
            this.lcItem9.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem9.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem10
            // 
            this.lcItem10.Control = this.colorPickEdit10;
            this.lcItem10.Location = new System.Drawing.Point(0, 216);
            this.lcItem10.Name = "lcItem10";
            this.lcItem10.Size = new System.Drawing.Size(313, 24);
            this.lcItem10.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem10.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem11
            // 
            this.lcItem11.Control = this.colorPickEdit11;
            this.lcItem11.Location = new System.Drawing.Point(0, 240);
            this.lcItem11.Name = "lcItem11";
            this.lcItem11.Size = new System.Drawing.Size(313, 24);
            this.lcItem11.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem11.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // lcItem12
            // 
            this.lcItem12.Control = this.colorPickEdit12;
            this.lcItem12.Location = new System.Drawing.Point(0, 264);
            this.lcItem12.Name = "lcItem12";
            this.lcItem12.Size = new System.Drawing.Size(313, 24);
            this.lcItem12.TextSize = new System.Drawing.Size(41, 13);
            this.lcItem12.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // layoutControlItem1
            // 
            this.layoutControlItem1.Control = this.btnOK;
            this.layoutControlItem1.Location = new System.Drawing.Point(0, 288);
            this.layoutControlItem1.Name = "layoutControlItem1";
            this.layoutControlItem1.Size = new System.Drawing.Size(156, 32);
            this.layoutControlItem1.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem1.TextVisible = false;
            // 
            // layoutControlItem2
            // 
            this.layoutControlItem2.Control = this.btnCancel;
            this.layoutControlItem2.Location = new System.Drawing.Point(156, 288);
            this.layoutControlItem2.Name = "layoutControlItem2";
            this.layoutControlItem2.Size = new System.Drawing.Size(157, 32);
            this.layoutControlItem2.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem2.TextVisible = false;
            // 
            // FSeriesColor
            // 
            this.AcceptButton = this.btnOK;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(333, 340);
            this.Controls.Add(this.layoutControl1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
            this.Name = "FSeriesColor";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = "Series Color Setup";
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl1)).EndInit();
            this.layoutControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit12.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit11.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit10.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit9.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit8.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit7.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit6.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit5.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit4.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit3.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit2.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.colorPickEdit1.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcItem12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem2)).EndInit();
            this.ResumeLayout(false);

        }

        private DevExpress.XtraLayout.LayoutControl layoutControl1;
        private DevExpress.XtraLayout.LayoutControlGroup layoutControlGroup1;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit8;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit7;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit6;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit5;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit4;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit3;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit2;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit1;
        private DevExpress.XtraLayout.LayoutControlItem lcItem1;
        private DevExpress.XtraLayout.LayoutControlItem lcItem2;
        private DevExpress.XtraLayout.LayoutControlItem lcItem3;
        private DevExpress.XtraLayout.LayoutControlItem lcItem4;
        private DevExpress.XtraLayout.LayoutControlItem lcItem5;
        private DevExpress.XtraLayout.LayoutControlItem lcItem6;
        private DevExpress.XtraLayout.LayoutControlItem lcItem7;
        private DevExpress.XtraLayout.LayoutControlItem lcItem8;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit12;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit11;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit10;
        private DevExpress.XtraEditors.ColorPickEdit colorPickEdit9;
        private DevExpress.XtraLayout.LayoutControlItem lcItem9;
        private DevExpress.XtraLayout.LayoutControlItem lcItem10;
        private DevExpress.XtraLayout.LayoutControlItem lcItem11;
        private DevExpress.XtraLayout.LayoutControlItem lcItem12;
        private DevExpress.XtraEditors.SimpleButton btnCancel;
        private DevExpress.XtraEditors.SimpleButton btnOK;
        private DevExpress.XtraLayout.LayoutControlItem layoutControlItem1;
        private DevExpress.XtraLayout.LayoutControlItem layoutControlItem2;
    }
}
