/*
 * Shows and edits one slide editor's settings: size, delay, background colour and slide mode.
 * OnLoad copies the editor's current values into the controls. The Validating handlers keep the
 * numeric fields in range while focus moves between controls. The OK button writes the values back
 * to the editor and then repaints it. The Make Default button and the colour swatch change only
 * the controls, so nothing reaches the editor until OK is pressed.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using System.Drawing;

namespace C1.C1Flash.SlideDesigner
{
	internal class SlideSizeDialog : Form
	{
		private System.Windows.Forms.NumericUpDown numDelay;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.NumericUpDown numHeight;
		private System.Windows.Forms.Label label2;
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.NumericUpDown numWidth;
		private System.Windows.Forms.Label label4;
		private System.Windows.Forms.Button btnOk;
		private System.Windows.Forms.Button btnCancel;
		private System.Windows.Forms.Button btnDefault;
		private System.Windows.Forms.GroupBox groupBox1;
		private System.Windows.Forms.Panel panelColor;
		private System.Windows.Forms.ColorDialog colorDialog;
		private System.Windows.Forms.GroupBox groupBox2;
		private System.Windows.Forms.Label label5;
		private System.Windows.Forms.ComboBox cbSlideMode;
		/// <summary>
		/// The slide editor whose settings are read in OnLoad and written in btnOk_Click.
		/// </summary>
		private C1.C1Flash.SlideDesigner.SlideEditor editor;
		private System.ComponentModel.Container components = null;
		private bool loading = false;

		public SlideSizeDialog(SlideEditor owner)
		{
			this.editor = owner;
			this.InitializeComponent();
			C1.Util.Localization.SR.LocalizeForm(this, this.components);
		}

		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.numDelay = new System.Windows.Forms.NumericUpDown();
			this.label3 = new System.Windows.Forms.Label();
			this.numHeight = new System.Windows.Forms.NumericUpDown();
			this.label2 = new System.Windows.Forms.Label();
			this.label1 = new System.Windows.Forms.Label();
			this.numWidth = new System.Windows.Forms.NumericUpDown();
			this.panelColor = new System.Windows.Forms.Panel();
			this.label4 = new System.Windows.Forms.Label();
			this.btnOk = new System.Windows.Forms.Button();
			this.btnCancel = new System.Windows.Forms.Button();
			this.btnDefault = new System.Windows.Forms.Button();
			this.groupBox1 = new System.Windows.Forms.GroupBox();
			this.colorDialog = new System.Windows.Forms.ColorDialog();
			this.groupBox2 = new System.Windows.Forms.GroupBox();
			this.label5 = new System.Windows.Forms.Label();
			this.cbSlideMode = new System.Windows.Forms.ComboBox();
			((System.ComponentModel.ISupportInitialize)(this.numDelay)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.numHeight)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.numWidth)).BeginInit();
			this.SuspendLayout();
			// 
			// numDelay
			// 
			this.numDelay.DecimalPlaces = 2;
			this.numDelay.Increment = new System.Decimal(new int[] {
																  1,
																  0,
																  0,
																  65536});
			this.numDelay.Location = new System.Drawing.Point(223, 55);
			this.numDelay.Minimum = new System.Decimal(new int[] {
																1,
																0,
																0,
																131072});
			this.numDelay.Name = "numDelay";
			this.numDelay.Size = new System.Drawing.Size(82, 20);
			this.numDelay.TabIndex = 3;
			this.numDelay.Value = new System.Decimal(new int[] {
															  10,
															  0,
															  0,
															  65536});
			this.numDelay.Validating += new CancelEventHandler(this.numDelay_Validating);
			// 
			// label3
			// 
			this.label3.Location = new System.Drawing.Point(175, 57);
			this.label3.Name = "label3";
			this.label3.Size = new System.Drawing.Size(44, 14);
			this.label3.TabIndex = 4;
			this.label3.Text = "Delay:";
			// 
			// numHeight
			// 
			this.numHeight.Location = new System.Drawing.Point(223, 19);
			this.numHeight.Maximum = new System.Decimal(new int[] {
																2880,
																0,
																0,
																0});
			this.numHeight.Minimum = new System.Decimal(new int[] {
																1,
																0,
																0,
																0});
			this.numHeight.Name = "numHeight";
			this.numHeight.Size = new System.Drawing.Size(82, 20);
			this.numHeight.TabIndex = 1;
			this.numHeight.Value = new System.Decimal(new int[] {
															  1,
															  0,
															  0,
															  0});
			this.numHeight.Validating += new CancelEventHandler(this.numHeight_Validating);
			// 
			// label2
			// 
			this.label2.Location = new System.Drawing.Point(174, 22);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(44, 14);
			this.label2.TabIndex = 2;
			this.label2.Text = "Height:";
			// 
			// label1
			// 
			this.label1.Location = new System.Drawing.Point(37, 21);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(36, 14);
			this.label1.TabIndex = 1;
			this.label1.Text = "Width:";
			// 
			// numWidth
			// 
			this.numWidth.Location = new System.Drawing.Point(85, 20);
			this.numWidth.Maximum = new System.Decimal(new int[] {
																2880,
																0,
																0,
																0});
			this.numWidth.Minimum = new System.Decimal(new int[] {
																1,
																0,
																0,
																0});
			this.numWidth.Name = "numWidth";
			this.numWidth.Size = new System.Drawing.Size(83, 20);
			this.numWidth.TabIndex = 0;
			this.numWidth.Value = new System.Decimal(new int[] {
															  1,
															  0,
															  0,
															  0});
			this.numWidth.Validating += new CancelEventHandler(this.numWidth_Validating);
			// 
			// panelColor
			// 
			this.panelColor.BackColor = System.Drawing.Color.White;
			this.panelColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.panelColor.Location = new System.Drawing.Point(277, 85);
			this.panelColor.Name = "panelColor";
			this.panelColor.Size = new System.Drawing.Size(25, 25);
			this.panelColor.TabIndex = 4;
			this.panelColor.Click += new System.EventHandler(this.panelColor_Click);
			// 
			// label4
			// 
			this.label4.Location = new System.Drawing.Point(168, 88);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(101, 15);
			this.label4.TabIndex = 7;
			this.label4.Text = "Background Color:";
			this.label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// btnOk
			// 
			this.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK;
			this.btnOk.Location = new System.Drawing.Point(129, 162);
			this.btnOk.Name = "btnOk";
			this.btnOk.Size = new System.Drawing.Size(87, 22);
			this.btnOk.TabIndex = 6;
			this.btnOk.Text = "&OK";
			this.btnOk.Click += new System.EventHandler(this.btnOk_Click);
			// 
			// btnCancel
			// 
			this.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.btnCancel.Location = new System.Drawing.Point(225, 161);
			this.btnCancel.Name = "btnCancel";
			this.btnCancel.Size = new System.Drawing.Size(87, 22);
			this.btnCancel.TabIndex = 7;
			this.btnCancel.Text = "&Cancel";
			// 
			// btnDefault
			// 
			this.btnDefault.Location = new System.Drawing.Point(23, 116);
			this.btnDefault.Name = "btnDefault";
			this.btnDefault.Size = new System.Drawing.Size(91, 22);
			this.btnDefault.TabIndex = 5;
			this.btnDefault.Text = "Make Default";
			this.btnDefault.Click += new System.EventHandler(this.btnDefault_Click);
			// 
			// groupBox1
			// 
			this.groupBox1.Location = new System.Drawing.Point(7, 144);
			this.groupBox1.Name = "groupBox1";
			this.groupBox1.Size = new System.Drawing.Size(302, 5);
			this.groupBox1.TabIndex = 11;
			this.groupBox1.TabStop = false;
			// 
			// groupBox2
			// 
			this.groupBox2.Location = new System.Drawing.Point(12, 144);
			this.groupBox2.Name = "groupBox2";
			this.groupBox2.Size = new System.Drawing.Size(302, 5);
			this.groupBox2.TabIndex = 11;
			this.groupBox2.TabStop = false;
			// 
			// label5
			// 
			this.label5.Location = new System.Drawing.Point(8, 57);
			this.label5.Name = "label5";
			this.label5.Size = new System.Drawing.Size(69, 15);
			this.label5.TabIndex = 13;
			this.label5.Text = "Slide Mode:";
			this.label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// cbSlideMode
			// 
			this.cbSlideMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
			this.cbSlideMode.Location = new System.Drawing.Point(85, 54);
			this.cbSlideMode.Name = "cbSlideMode";
			this.cbSlideMode.Size = new System.Drawing.Size(81, 21);
			this.cbSlideMode.TabIndex = 2;
			// 
			// SlideSize
			// 
			this.AutoScaleBaseSize = new System.Drawing.Size(5, 13);
			this.ClientSize = new System.Drawing.Size(322, 192);
			this.Controls.AddRange(new System.Windows.Forms.Control[] {
																		  this.cbSlideMode,
																		  this.label5,
																		  this.groupBox1,
																		  this.btnDefault,
																		  this.btnCancel,
																		  this.btnOk,
																		  this.label4,
																		  this.panelColor,
																		  this.label1,
																		  this.label2,
																		  this.numHeight,
																		  this.numWidth,
																		  this.label3,
																		  this.numDelay,
																		  this.groupBox2});
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
			this.Name = "SlideSize";
			this.Text = "Slide Size";
			((System.ComponentModel.ISupportInitialize)(this.numDelay)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.numHeight)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.numWidth)).EndInit();
			this.ResumeLayout(false);

		}
		#endregion

		/// <summary>
		/// Runs when the dialog is first shown, after the designer code has set up the controls, so
		/// the editor's values replace the design-time defaults.
		/// </summary>
		protected override void OnLoad(System.EventArgs e)
		{
			base.OnLoad (e);
			loading = true;
			Size size = this.editor.SlideSize;
			this.numWidth.Value = size.Width;
			this.numHeight.Value = size.Height;
			this.numDelay.Value = this.editor.Delay;
			this.panelColor.BackColor = this.editor.BackColor;

			// Enum.GetNames returns the names ordered by value, so a list index equals the enum
			// value only if the values run 0, 1, 2 … with no gaps; both this line and btnOk_Click
			// depend on that.
			string[] modes = Enum.GetNames(typeof(SlideMode));
			this.cbSlideMode.Items.AddRange(modes);
			this.cbSlideMode.SelectedIndex = (int)this.editor.SlideMode;

			loading = false;
		}

		/// <summary>
		/// Setting e.Cancel keeps focus in the field, so the user cannot leave it until the value
		/// is in range.
		/// </summary>
		private void numWidth_Validating(object sender, CancelEventArgs e)
		{
			if (this.numWidth.Value <= 0 || this.numWidth.Value > 2880)
			{
				MessageBox.Show("Width and Height must be value between 1 and 2880.");
				e.Cancel = true;
			}
		}

		private void numHeight_Validating(object sender, CancelEventArgs e)
		{
			if (this.numHeight.Value <= 0 || this.numHeight.Value > 2880)
			{
				MessageBox.Show("Width and Height must be value between 1 and 2880.");
				e.Cancel = true;
			}
		}

		/// <summary>
		/// 0.10m is a decimal literal, so the comparison with the control's decimal Value is exact.
		/// </summary>
		private void numDelay_Validating(object sender, CancelEventArgs e)
		{
			if (this.numDelay.Value < 0.10m || this.numDelay.Value > 100)
			{
				MessageBox.Show(C1.Util.Localization.SR.S("Delay must be value between 0.10 and 100.00."));
				e.Cancel = true;
			}
		}

		/// <summary>
		/// btnOk has DialogResult.OK, so the form closes after this handler runs and the editor is
		/// already updated by then.
		/// </summary>
		private void btnOk_Click(object sender, System.EventArgs e)
		{
			// The editor's size is read, changed and assigned back whole, because Size is a value
			// type and changing a copy's fields alone would not reach the editor.
			Size size = this.editor.SlideSize;
			size.Width = (int)this.numWidth.Value;
			size.Height = (int)this.numHeight.Value;
			this.editor.SlideSize = size;
			
			this.editor.Delay = this.numDelay.Value;
			this.editor.BackColor = this.panelColor.BackColor;
			// The combo index is cast straight to the enum, which relies on the ordering described
			// in OnLoad.
			this.editor.SlideMode = (SlideMode)this.cbSlideMode.SelectedIndex;
			this.editor.Refresh();
		}

		/// <summary>
		/// Only the controls are reset here; the editor keeps its old values unless OK is pressed
		/// afterwards.
		/// </summary>
		private void btnDefault_Click(object sender, System.EventArgs e)
		{
			this.numWidth.Value = 550;
			this.numHeight.Value = 400;
			this.numDelay.Value = 3.0m;
			this.cbSlideMode.SelectedIndex = 1;
			this.panelColor.BackColor = Color.White;
		}

		/// <summary>
		/// The dialog opens on the current swatch colour, and the swatch changes only if the user
		/// confirms with OK.
		/// </summary>
		private void panelColor_Click(object sender, System.EventArgs e)
		{
			this.colorDialog.Color = this.panelColor.BackColor;
			if(this.colorDialog.ShowDialog() == DialogResult.OK)
			{
				this.panelColor.BackColor = this.colorDialog.Color;
			}
		}
	}
}
