/*
 * Turns a word typed in TextBox2 into forms that are shown one at a time in message boxes.
 * RadioButton1 and RadioButton2 store a group string in declension, and RadioButton3 to
 * RadioButton5 store a sub-choice string in terminations. Each of those handlers also changes
 * which entry boxes and captions are visible. Clicking PictureBox1 cuts one or two characters off
 * TextBox2 to make stem, and hides Panel2, which until then covers a grid of thirty blank buttons.
 * Each grid button reads declension and terminations, picks an ending and shows its own prefix,
 * then stem, then ending. The picture must therefore be clicked after the choices and the entry
 * are set.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace adjfin
{
	[DesignerGenerated]
	public partial class Form1 : Form
	{
		/// <summary>
		/// Load is attached before InitializeComponent, but it fires only when the form is first
		/// shown, and by then every control exists. The controls' own event handlers are attached
		/// inside InitializeComponent, by the property setters that each control assignment goes
		/// through.
		/// </summary>
		[DebuggerNonUserCode]
		public Form1()
		{
			this.Load += this.Form1_Load;
			this.InitializeComponent();
		}

		/// <summary>
		/// Disposes the components container only on an explicit Dispose (disposing true) and only
		/// when it is non-null. The finally makes sure the base Form releases its own resources
		/// even if that call throws.
		/// </summary>
		[DebuggerNonUserCode]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && this.components != null)
				{
					this.components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		/// <summary>
		/// Creates every control, then suspends layout on Panel1, both group boxes and the form, so
		/// the many Location and Size assignments cause no relayout; each ResumeLayout(false) plus
		/// PerformLayout at the end does a single pass. Controls go into Panel1, a group box or the
		/// form, and the first one added to a collection sits at the front of the z-order. Control
		/// names, texts, the heading font family and both resource lookups take their strings from
		/// g.ac calls.
		/// </summary>
		[DebuggerStepThrough]
		private void InitializeComponent()
		{
			ComponentResourceManager resources = new ComponentResourceManager(typeof(Form1));
			this.Panel1 = new Panel();
			this.Label8 = new Label();
			this.Label7 = new Label();
			this.Label3 = new Label();
			this.Label2 = new Label();
			this.Label1 = new Label();
			this.GroupBox2 = new GroupBox();
			this.RadioButton3 = new RadioButton();
			this.RadioButton4 = new RadioButton();
			this.RadioButton5 = new RadioButton();
			this.GroupBox1 = new GroupBox();
			this.RadioButton1 = new RadioButton();
			this.RadioButton2 = new RadioButton();
			this.Label6 = new Label();
			this.Label5 = new Label();
			this.Label4 = new Label();
			this.TextBox3 = new TextBox();
			this.PictureBox1 = new PictureBox();
			this.TextBox1 = new TextBox();
			this.TextBox2 = new TextBox();
			this.Label9 = new Label();
			this.Label10 = new Label();
			this.Label11 = new Label();
			this.Label12 = new Label();
			this.Label13 = new Label();
			this.Label14 = new Label();
			this.Label15 = new Label();
			this.Label16 = new Label();
			this.Label17 = new Label();
			this.Label18 = new Label();
			this.Button1 = new Button();
			this.Button2 = new Button();
			this.Button3 = new Button();
			this.Button4 = new Button();
			this.Button5 = new Button();
			this.Button6 = new Button();
			this.Button7 = new Button();
			this.Button8 = new Button();
			this.Button9 = new Button();
			this.Button10 = new Button();
			this.Button11 = new Button();
			this.Button12 = new Button();
			this.Button13 = new Button();
			this.Button14 = new Button();
			this.Button15 = new Button();
			this.Button16 = new Button();
			this.Button17 = new Button();
			this.Button18 = new Button();
			this.Button19 = new Button();
			this.Button20 = new Button();
			this.Button21 = new Button();
			this.Button22 = new Button();
			this.Button23 = new Button();
			this.Button24 = new Button();
			this.Button25 = new Button();
			this.Button26 = new Button();
			this.Button27 = new Button();
			this.Button28 = new Button();
			this.Button29 = new Button();
			this.Button30 = new Button();
			this.Label19 = new Label();
			this.Label20 = new Label();
			this.Label21 = new Label();
			this.Label22 = new Label();
			this.Label23 = new Label();
			this.Label24 = new Label();
			this.Label25 = new Label();
			this.Label26 = new Label();
			this.LinkLabel2 = new LinkLabel();
			this.LinkLabel1 = new LinkLabel();
			this.Label27 = new Label();
			this.Panel2 = new Panel();
			this.Panel1.SuspendLayout();
			this.GroupBox2.SuspendLayout();
			this.GroupBox1.SuspendLayout();
			((ISupportInitialize)this.PictureBox1).BeginInit();
			base.SuspendLayout();
			this.Panel1.BorderStyle = BorderStyle.Fixed3D;
			this.Panel1.Controls.Add(this.Label8);
			this.Panel1.Controls.Add(this.Label7);
			this.Panel1.Controls.Add(this.Label3);
			this.Panel1.Controls.Add(this.Label2);
			this.Panel1.Controls.Add(this.Label1);
			this.Panel1.Controls.Add(this.GroupBox2);
			this.Panel1.Controls.Add(this.GroupBox1);
			this.Panel1.Controls.Add(this.Label6);
			this.Panel1.Controls.Add(this.Label5);
			this.Panel1.Controls.Add(this.Label4);
			this.Panel1.Controls.Add(this.TextBox3);
			this.Panel1.Controls.Add(this.PictureBox1);
			this.Panel1.Controls.Add(this.TextBox1);
			this.Panel1.Controls.Add(this.TextBox2);
			this.Panel1.Location = new Point(3, 4);
			this.Panel1.Name = g.ac(302672516);
			this.Panel1.Size = new Size(116, 502);
			this.Panel1.TabIndex = 0;
			this.Label8.AutoSize = true;
			this.Label8.Location = new Point(4, 360);
			this.Label8.Name = g.ac(302672521);
			this.Label8.Size = new Size(87, 13);
			this.Label8.TabIndex = 13;
			this.Label8.Text = g.ac(302672506);
			this.Label7.AutoSize = true;
			this.Label7.Location = new Point(4, 261);
			this.Label7.Name = g.ac(302672466);
			this.Label7.Size = new Size(101, 13);
			this.Label7.TabIndex = 12;
			this.Label7.Text = g.ac(302672455);
			this.Label3.AutoSize = true;
			this.Label3.Location = new Point(4, 467);
			this.Label3.Name = g.ac(302672445);
			this.Label3.Size = new Size(80, 13);
			this.Label3.TabIndex = 11;
			this.Label3.Text = g.ac(302672430);
			this.Label2.AutoSize = true;
			this.Label2.Location = new Point(4, 360);
			this.Label2.Name = g.ac(302672408);
			this.Label2.Size = new Size(83, 13);
			this.Label2.TabIndex = 10;
			this.Label2.Text = g.ac(302672397);
			this.Label1.AutoSize = true;
			this.Label1.Location = new Point(4, 261);
			this.Label1.Name = g.ac(302672871);
			this.Label1.Size = new Size(79, 13);
			this.Label1.TabIndex = 9;
			this.Label1.Text = g.ac(302672872);
			this.GroupBox2.Controls.Add(this.RadioButton3);
			this.GroupBox2.Controls.Add(this.RadioButton4);
			this.GroupBox2.Controls.Add(this.RadioButton5);
			this.GroupBox2.Location = new Point(3, 136);
			this.GroupBox2.Name = g.ac(302672834);
			this.GroupBox2.Size = new Size(104, 96);
			this.GroupBox2.TabIndex = 1;
			this.GroupBox2.TabStop = false;
			this.GroupBox2.Text = g.ac(302672818);
			this.RadioButton3.AutoSize = true;
			this.RadioButton3.Location = new Point(4, 19);
			this.RadioButton3.Name = g.ac(302672801);
			this.RadioButton3.Size = new Size(61, 17);
			this.RadioButton3.TabIndex = 1;
			this.RadioButton3.TabStop = true;
			this.RadioButton3.Text = g.ac(302672796);
			this.RadioButton3.UseVisualStyleBackColor = true;
			this.RadioButton4.AutoSize = true;
			this.RadioButton4.Location = new Point(4, 42);
			this.RadioButton4.Name = g.ac(302672782);
			this.RadioButton4.Size = new Size(66, 17);
			this.RadioButton4.TabIndex = 2;
			this.RadioButton4.TabStop = true;
			this.RadioButton4.Text = g.ac(302672765);
			this.RadioButton4.UseVisualStyleBackColor = true;
			this.RadioButton5.AutoSize = true;
			this.RadioButton5.Location = new Point(4, 65);
			this.RadioButton5.Name = g.ac(302672748);
			this.RadioButton5.Size = new Size(66, 17);
			this.RadioButton5.TabIndex = 3;
			this.RadioButton5.TabStop = true;
			this.RadioButton5.Text = g.ac(302672731);
			this.RadioButton5.UseVisualStyleBackColor = true;
			this.GroupBox1.Controls.Add(this.RadioButton1);
			this.GroupBox1.Controls.Add(this.RadioButton2);
			this.GroupBox1.Location = new Point(3, 66);
			this.GroupBox1.Name = g.ac(302672714);
			this.GroupBox1.Size = new Size(104, 64);
			this.GroupBox1.TabIndex = 8;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = g.ac(302672698);
			this.RadioButton1.AutoSize = true;
			this.RadioButton1.Location = new Point(4, 18);
			this.RadioButton1.Name = g.ac(302672673);
			this.RadioButton1.Size = new Size(81, 17);
			this.RadioButton1.TabIndex = 1;
			this.RadioButton1.TabStop = true;
			this.RadioButton1.Text = g.ac(302672668);
			this.RadioButton1.UseVisualStyleBackColor = true;
			this.RadioButton2.AutoSize = true;
			this.RadioButton2.Location = new Point(4, 41);
			this.RadioButton2.Name = g.ac(302672650);
			this.RadioButton2.Size = new Size(40, 17);
			this.RadioButton2.TabIndex = 2;
			this.RadioButton2.TabStop = true;
			this.RadioButton2.Text = g.ac(302672121);
			this.RadioButton2.UseVisualStyleBackColor = true;
			this.Label6.AutoSize = true;
			this.Label6.Location = new Point(4, 467);
			this.Label6.Name = g.ac(302672111);
			this.Label6.Size = new Size(39, 13);
			this.Label6.TabIndex = 1;
			this.Label6.Text = g.ac(302672080);
			this.Label5.AutoSize = true;
			this.Label5.Location = new Point(4, 360);
			this.Label5.Name = g.ac(302672069);
			this.Label5.Size = new Size(49, 13);
			this.Label5.TabIndex = 1;
			this.Label5.Text = g.ac(302672054);
			this.Label4.AutoSize = true;
			this.Label4.Location = new Point(4, 261);
			this.Label4.Name = g.ac(302672057);
			this.Label4.Size = new Size(55, 13);
			this.Label4.TabIndex = 7;
			this.Label4.Text = g.ac(302672042);
			this.TextBox3.Location = new Point(7, 444);
			this.TextBox3.Name = g.ac(302672026);
			this.TextBox3.Size = new Size(100, 20);
			this.TextBox3.TabIndex = 6;
			this.PictureBox1.Image = (Image)resources.GetObject(g.ac(302672013));
			this.PictureBox1.Location = new Point(3, 3);
			this.PictureBox1.Name = g.ac(302671973);
			this.PictureBox1.Size = new Size(106, 57);
			this.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage;
			this.PictureBox1.TabIndex = 3;
			this.PictureBox1.TabStop = false;
			this.TextBox1.Location = new Point(7, 238);
			this.TextBox1.Name = g.ac(302671955);
			this.TextBox1.Size = new Size(100, 20);
			this.TextBox1.TabIndex = 1;
			this.TextBox2.Location = new Point(7, 337);
			this.TextBox2.Name = g.ac(302671938);
			this.TextBox2.Size = new Size(100, 20);
			this.TextBox2.TabIndex = 2;
			this.Label9.AutoSize = true;
			this.Label9.Location = new Point(210, 51);
			this.Label9.Name = g.ac(302671925);
			this.Label9.Size = new Size(55, 13);
			this.Label9.TabIndex = 1;
			this.Label9.Text = g.ac(302672042);
			this.Label10.AutoSize = true;
			this.Label10.Location = new Point(423, 51);
			this.Label10.Name = g.ac(302671910);
			this.Label10.Size = new Size(49, 13);
			this.Label10.TabIndex = 2;
			this.Label10.Text = g.ac(302672054);
			this.Label11.AutoSize = true;
			this.Label11.Location = new Point(644, 51);
			this.Label11.Name = g.ac(302671912);
			this.Label11.Size = new Size(39, 13);
			this.Label11.TabIndex = 3;
			this.Label11.Text = g.ac(302672080);
			this.Label12.AutoSize = true;
			this.Label12.Location = new Point(133, 74);
			this.Label12.Name = g.ac(302671898);
			this.Label12.Size = new Size(32, 13);
			this.Label12.TabIndex = 4;
			this.Label12.Text = g.ac(302671884);
			this.Label13.AutoSize = true;
			this.Label13.Location = new Point(133, 102);
			this.Label13.Name = g.ac(302672371);
			this.Label13.Size = new Size(30, 13);
			this.Label13.TabIndex = 5;
			this.Label13.Text = g.ac(302672357);
			this.Label14.AutoSize = true;
			this.Label14.Location = new Point(133, 134);
			this.Label14.Name = g.ac(302672360);
			this.Label14.Size = new Size(27, 13);
			this.Label14.TabIndex = 6;
			this.Label14.Text = g.ac(302672346);
			this.Label15.AutoSize = true;
			this.Label15.Location = new Point(133, 167);
			this.Label15.Name = g.ac(302672321);
			this.Label15.Size = new Size(29, 13);
			this.Label15.TabIndex = 7;
			this.Label15.Text = g.ac(302672307);
			this.Label16.AutoSize = true;
			this.Label16.Location = new Point(133, 196);
			this.Label16.Name = g.ac(302672294);
			this.Label16.Size = new Size(25, 13);
			this.Label16.TabIndex = 8;
			this.Label16.Text = g.ac(302672296);
			this.Label17.AutoSize = true;
			this.Label17.Font = new Font(g.ac(302672287), 15.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.Label17.Location = new Point(403, 9);
			this.Label17.Name = g.ac(302672242);
			this.Label17.Size = new Size(91, 25);
			this.Label17.TabIndex = 9;
			this.Label17.Text = g.ac(302672228);
			this.Label18.AutoSize = true;
			this.Label18.Font = new Font(g.ac(302672287), 15.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
			this.Label18.Location = new Point(414, 238);
			this.Label18.Name = g.ac(302672215);
			this.Label18.Size = new Size(67, 25);
			this.Label18.TabIndex = 10;
			this.Label18.Text = g.ac(302672217);
			this.Button1.Location = new Point(201, 74);
			this.Button1.Name = g.ac(302672202);
			this.Button1.Size = new Size(64, 13);
			this.Button1.TabIndex = 11;
			this.Button1.UseVisualStyleBackColor = true;
			this.Button2.Location = new Point(201, 102);
			this.Button2.Name = g.ac(302672188);
			this.Button2.Size = new Size(64, 13);
			this.Button2.TabIndex = 12;
			this.Button2.UseVisualStyleBackColor = true;
			this.Button3.Location = new Point(201, 134);
			this.Button3.Name = g.ac(302672174);
			this.Button3.Size = new Size(64, 13);
			this.Button3.TabIndex = 13;
			this.Button3.UseVisualStyleBackColor = true;
			this.Button4.Location = new Point(201, 167);
			this.Button4.Name = g.ac(302672144);
			this.Button4.Size = new Size(64, 13);
			this.Button4.TabIndex = 14;
			this.Button4.UseVisualStyleBackColor = true;
			this.Button5.Location = new Point(201, 196);
			this.Button5.Name = g.ac(302672130);
			this.Button5.Size = new Size(64, 13);
			this.Button5.TabIndex = 15;
			this.Button5.UseVisualStyleBackColor = true;
			this.Button6.Location = new Point(418, 196);
			this.Button6.Name = g.ac(302673652);
			this.Button6.Size = new Size(64, 13);
			this.Button6.TabIndex = 20;
			this.Button6.UseVisualStyleBackColor = true;
			this.Button7.Location = new Point(418, 167);
			this.Button7.Name = g.ac(302673638);
			this.Button7.Size = new Size(64, 13);
			this.Button7.TabIndex = 19;
			this.Button7.UseVisualStyleBackColor = true;
			this.Button8.Location = new Point(418, 134);
			this.Button8.Name = g.ac(302673640);
			this.Button8.Size = new Size(64, 13);
			this.Button8.TabIndex = 18;
			this.Button8.UseVisualStyleBackColor = true;
			this.Button9.Location = new Point(418, 102);
			this.Button9.Name = g.ac(302673626);
			this.Button9.Size = new Size(64, 13);
			this.Button9.TabIndex = 17;
			this.Button9.UseVisualStyleBackColor = true;
			this.Button10.Location = new Point(418, 74);
			this.Button10.Name = g.ac(302673612);
			this.Button10.Size = new Size(64, 13);
			this.Button10.TabIndex = 16;
			this.Button10.UseVisualStyleBackColor = true;
			this.Button11.Location = new Point(632, 196);
			this.Button11.Name = g.ac(302673599);
			this.Button11.Size = new Size(64, 13);
			this.Button11.TabIndex = 25;
			this.Button11.UseVisualStyleBackColor = true;
			this.Button12.Location = new Point(632, 167);
			this.Button12.Name = g.ac(302673582);
			this.Button12.Size = new Size(64, 13);
			this.Button12.TabIndex = 24;
			this.Button12.UseVisualStyleBackColor = true;
			this.Button13.Location = new Point(632, 134);
			this.Button13.Name = g.ac(302673553);
			this.Button13.Size = new Size(64, 13);
			this.Button13.TabIndex = 23;
			this.Button13.UseVisualStyleBackColor = true;
			this.Button14.Location = new Point(632, 102);
			this.Button14.Name = g.ac(302673536);
			this.Button14.Size = new Size(64, 13);
			this.Button14.TabIndex = 22;
			this.Button14.UseVisualStyleBackColor = true;
			this.Button15.Location = new Point(632, 74);
			this.Button15.Name = g.ac(302673523);
			this.Button15.Size = new Size(64, 13);
			this.Button15.TabIndex = 21;
			this.Button15.UseVisualStyleBackColor = true;
			this.Button16.Location = new Point(633, 425);
			this.Button16.Name = g.ac(302673506);
			this.Button16.Size = new Size(64, 13);
			this.Button16.TabIndex = 48;
			this.Button16.UseVisualStyleBackColor = true;
			this.Button17.Location = new Point(633, 396);
			this.Button17.Name = g.ac(302673493);
			this.Button17.Size = new Size(64, 13);
			this.Button17.TabIndex = 47;
			this.Button17.UseVisualStyleBackColor = true;
			this.Button18.Location = new Point(633, 363);
			this.Button18.Name = g.ac(302673476);
			this.Button18.Size = new Size(64, 13);
			this.Button18.TabIndex = 46;
			this.Button18.UseVisualStyleBackColor = true;
			this.Button19.Location = new Point(633, 331);
			this.Button19.Name = g.ac(302673463);
			this.Button19.Size = new Size(64, 13);
			this.Button19.TabIndex = 45;
			this.Button19.UseVisualStyleBackColor = true;
			this.Button20.Location = new Point(633, 303);
			this.Button20.Name = g.ac(302673446);
			this.Button20.Size = new Size(64, 13);
			this.Button20.TabIndex = 44;
			this.Button20.UseVisualStyleBackColor = true;
			this.Button21.Location = new Point(419, 425);
			this.Button21.Name = g.ac(302673449);
			this.Button21.Size = new Size(64, 13);
			this.Button21.TabIndex = 43;
			this.Button21.UseVisualStyleBackColor = true;
			this.Button22.Location = new Point(419, 396);
			this.Button22.Name = g.ac(302673432);
			this.Button22.Size = new Size(64, 13);
			this.Button22.TabIndex = 42;
			this.Button22.UseVisualStyleBackColor = true;
			this.Button23.Location = new Point(419, 363);
			this.Button23.Name = g.ac(302673419);
			this.Button23.Size = new Size(64, 13);
			this.Button23.TabIndex = 41;
			this.Button23.UseVisualStyleBackColor = true;
			this.Button24.Location = new Point(419, 331);
			this.Button24.Name = g.ac(302673914);
			this.Button24.Size = new Size(64, 13);
			this.Button24.TabIndex = 40;
			this.Button24.UseVisualStyleBackColor = true;
			this.Button25.Location = new Point(419, 303);
			this.Button25.Name = g.ac(302673901);
			this.Button25.Size = new Size(64, 13);
			this.Button25.TabIndex = 39;
			this.Button25.UseVisualStyleBackColor = true;
			this.Button26.Location = new Point(202, 425);
			this.Button26.Name = g.ac(302673884);
			this.Button26.Size = new Size(64, 13);
			this.Button26.TabIndex = 38;
			this.Button26.UseVisualStyleBackColor = true;
			this.Button27.Location = new Point(202, 396);
			this.Button27.Name = g.ac(302673871);
			this.Button27.Size = new Size(64, 13);
			this.Button27.TabIndex = 37;
			this.Button27.UseVisualStyleBackColor = true;
			this.Button28.Location = new Point(202, 363);
			this.Button28.Name = g.ac(302673854);
			this.Button28.Size = new Size(64, 13);
			this.Button28.TabIndex = 36;
			this.Button28.UseVisualStyleBackColor = true;
			this.Button29.Location = new Point(202, 331);
			this.Button29.Name = g.ac(302673825);
			this.Button29.Size = new Size(64, 13);
			this.Button29.TabIndex = 35;
			this.Button29.UseVisualStyleBackColor = true;
			this.Button30.Location = new Point(202, 303);
			this.Button30.Name = g.ac(302673808);
			this.Button30.Size = new Size(64, 13);
			this.Button30.TabIndex = 34;
			this.Button30.UseVisualStyleBackColor = true;
			this.Label19.AutoSize = true;
			this.Label19.Location = new Point(134, 425);
			this.Label19.Name = g.ac(302673795);
			this.Label19.Size = new Size(25, 13);
			this.Label19.TabIndex = 33;
			this.Label19.Text = g.ac(302672296);
			this.Label20.AutoSize = true;
			this.Label20.Location = new Point(134, 396);
			this.Label20.Name = g.ac(302673781);
			this.Label20.Size = new Size(29, 13);
			this.Label20.TabIndex = 32;
			this.Label20.Text = g.ac(302672307);
			this.Label21.AutoSize = true;
			this.Label21.Location = new Point(134, 363);
			this.Label21.Name = g.ac(302673767);
			this.Label21.Size = new Size(27, 13);
			this.Label21.TabIndex = 31;
			this.Label21.Text = g.ac(302672346);
			this.Label22.AutoSize = true;
			this.Label22.Location = new Point(134, 331);
			this.Label22.Name = g.ac(302673769);
			this.Label22.Size = new Size(30, 13);
			this.Label22.TabIndex = 30;
			this.Label22.Text = g.ac(302672357);
			this.Label23.AutoSize = true;
			this.Label23.Location = new Point(134, 303);
			this.Label23.Name = g.ac(302673755);
			this.Label23.Size = new Size(32, 13);
			this.Label23.TabIndex = 29;
			this.Label23.Text = g.ac(302671884);
			this.Label24.AutoSize = true;
			this.Label24.Location = new Point(645, 280);
			this.Label24.Name = g.ac(302673741);
			this.Label24.Size = new Size(39, 13);
			this.Label24.TabIndex = 28;
			this.Label24.Text = g.ac(302672080);
			this.Label25.AutoSize = true;
			this.Label25.Location = new Point(424, 280);
			this.Label25.Name = g.ac(302673727);
			this.Label25.Size = new Size(49, 13);
			this.Label25.TabIndex = 27;
			this.Label25.Text = g.ac(302672054);
			this.Label26.AutoSize = true;
			this.Label26.Location = new Point(211, 280);
			this.Label26.Name = g.ac(302673697);
			this.Label26.Size = new Size(55, 13);
			this.Label26.TabIndex = 26;
			this.Label26.Text = g.ac(302672042);
			this.LinkLabel2.AutoSize = true;
			this.LinkLabel2.Location = new Point(384, 493);
			this.LinkLabel2.Name = g.ac(302673683);
			this.LinkLabel2.Size = new Size(383, 13);
			this.LinkLabel2.TabIndex = 92;
			this.LinkLabel2.TabStop = true;
			this.LinkLabel2.Text = g.ac(302673664);
			this.LinkLabel1.AutoSize = true;
			this.LinkLabel1.Location = new Point(125, 493);
			this.LinkLabel1.Name = g.ac(302673083);
			this.LinkLabel1.Size = new Size(253, 13);
			this.LinkLabel1.TabIndex = 91;
			this.LinkLabel1.TabStop = true;
			this.LinkLabel1.Text = g.ac(302673064);
			this.Label27.AutoSize = true;
			this.Label27.Location = new Point(178, 473);
			this.Label27.Name = g.ac(302673005);
			this.Label27.Size = new Size(494, 13);
			this.Label27.TabIndex = 93;
			this.Label27.Text = g.ac(302672991);
			this.Panel2.Location = new Point(128, 4);
			this.Panel2.Name = g.ac(302673394);
			this.Panel2.Size = new Size(633, 466);
			this.Panel2.TabIndex = 94;
			base.AutoScaleDimensions = new SizeF(6f, 13f);
			base.AutoScaleMode = AutoScaleMode.Font;
			base.ClientSize = new Size(773, 510);
			base.Controls.Add(this.Panel2);
			base.Controls.Add(this.Label27);
			base.Controls.Add(this.LinkLabel2);
			base.Controls.Add(this.LinkLabel1);
			base.Controls.Add(this.Button16);
			base.Controls.Add(this.Button17);
			base.Controls.Add(this.Button18);
			base.Controls.Add(this.Button19);
			base.Controls.Add(this.Button20);
			base.Controls.Add(this.Button21);
			base.Controls.Add(this.Button22);
			base.Controls.Add(this.Button23);
			base.Controls.Add(this.Button24);
			base.Controls.Add(this.Button25);
			base.Controls.Add(this.Button26);
			base.Controls.Add(this.Button27);
			base.Controls.Add(this.Button28);
			base.Controls.Add(this.Button29);
			base.Controls.Add(this.Button30);
			base.Controls.Add(this.Label19);
			base.Controls.Add(this.Label20);
			base.Controls.Add(this.Label21);
			base.Controls.Add(this.Label22);
			base.Controls.Add(this.Label23);
			base.Controls.Add(this.Label24);
			base.Controls.Add(this.Label25);
			base.Controls.Add(this.Label26);
			base.Controls.Add(this.Button11);
			base.Controls.Add(this.Button12);
			base.Controls.Add(this.Button13);
			base.Controls.Add(this.Button14);
			base.Controls.Add(this.Button15);
			base.Controls.Add(this.Button6);
			base.Controls.Add(this.Button7);
			base.Controls.Add(this.Button8);
			base.Controls.Add(this.Button9);
			base.Controls.Add(this.Button10);
			base.Controls.Add(this.Button5);
			base.Controls.Add(this.Button4);
			base.Controls.Add(this.Button3);
			base.Controls.Add(this.Button2);
			base.Controls.Add(this.Button1);
			base.Controls.Add(this.Label18);
			base.Controls.Add(this.Label17);
			base.Controls.Add(this.Label16);
			base.Controls.Add(this.Label15);
			base.Controls.Add(this.Label14);
			base.Controls.Add(this.Label13);
			base.Controls.Add(this.Label12);
			base.Controls.Add(this.Label11);
			base.Controls.Add(this.Label10);
			base.Controls.Add(this.Label9);
			base.Controls.Add(this.Panel1);
			base.Icon = (Icon)resources.GetObject(g.ac(302673383));
			base.MaximizeBox = false;
			base.Name = g.ac(302673364);
			base.StartPosition = FormStartPosition.CenterScreen;
			this.Text = g.ac(302673368);
			this.Panel1.ResumeLayout(false);
			this.Panel1.PerformLayout();
			this.GroupBox2.ResumeLayout(false);
			this.GroupBox2.PerformLayout();
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			((ISupportInitialize)this.PictureBox1).EndInit();
			base.ResumeLayout(false);
			base.PerformLayout();
		}

		/// <summary>
		/// Left input column at (3, 4), 116x502, with a sunken border. The picture, the three entry
		/// boxes, both radio groups and eight caption labels live inside it, so their locations are
		/// relative to this panel.
		/// </summary>
		internal virtual Panel Panel1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Panel1;
			}
			// Synchronized makes each setter lock on this form instance while it runs, so
			// concurrent assignments to control properties are serialised; the getters take no
			// lock. Every control setter below carries the same attribute.
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Panel1 = value;
			}
		}

		/// <summary>
		/// Acts as the form's command button. Its image comes from the form resources and is
		/// stretched into 106x57 at the top of Panel1, and a click runs PictureBox1_Click.
		/// </summary>
		internal virtual PictureBox PictureBox1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._PictureBox1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				// A new delegate is built on every set. Removing it from the old control still
				// works because delegates compare equal by target and method. Assigning a new
				// picture box therefore moves the Click subscription from the old one to the new
				// one, and assigning null just detaches it.
				EventHandler handler = new EventHandler(this.PictureBox1_Click);
				if (this._PictureBox1 != null)
				{
					this._PictureBox1.Click -= handler;
				}
				this._PictureBox1 = value;
				if (this._PictureBox1 != null)
				{
					this._PictureBox1.Click += handler;
				}
			}
		}

		/// <summary>
		/// Top entry box, at y 238 in Panel1. Only Button1, Button10, Button12 and Button15 read
		/// it: under some sub-choices they show its text as typed instead of a built form.
		/// </summary>
		internal virtual TextBox TextBox1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._TextBox1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._TextBox1 = value;
			}
		}

		/// <summary>
		/// Middle entry box, at y 337, and the only source of stem. Edits here change nothing in
		/// the grid output until PictureBox1 is clicked again.
		/// </summary>
		internal virtual TextBox TextBox2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._TextBox2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._TextBox2 = value;
			}
		}

		internal virtual Label Label6
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label6 = value;
			}
		}

		internal virtual Label Label5
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label5 = value;
			}
		}

		/// <summary>
		/// Label4, Label5 and Label6 caption the three entry boxes while the first group is chosen.
		/// They pass the same g.ac arguments as the column headings Label9 to Label11 and Label26
		/// to Label24, so each box matches one grid column by its text.
		/// </summary>
		internal virtual Label Label4
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label4 = value;
			}
		}

		/// <summary>
		/// Bottom entry box, at y 444. It is shown for the first group and for RadioButton5, and
		/// hidden for the other choices.
		/// </summary>
		internal virtual TextBox TextBox3
		{
			[DebuggerNonUserCode]
			get
			{
				return this._TextBox3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._TextBox3 = value;
			}
		}

		/// <summary>
		/// Holds RadioButton3 to RadioButton5. Radio buttons clear each other only within their own
		/// parent, so a pick here never clears RadioButton1 or RadioButton2 in GroupBox1, and the
		/// reverse also holds.
		/// </summary>
		internal virtual GroupBox GroupBox2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._GroupBox2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._GroupBox2 = value;
			}
		}

		internal virtual RadioButton RadioButton3
		{
			[DebuggerNonUserCode]
			get
			{
				return this._RadioButton3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				// CheckedChanged rather than Click is hooked. RadioButton3_CheckedChanged
				// therefore also runs when code sets Checked, as RadioButton1_CheckedChanged does,
				// and when picking a sibling clears this button.
				EventHandler handler = new EventHandler(this.RadioButton3_CheckedChanged);
				if (this._RadioButton3 != null)
				{
					this._RadioButton3.CheckedChanged -= handler;
				}
				this._RadioButton3 = value;
				if (this._RadioButton3 != null)
				{
					this._RadioButton3.CheckedChanged += handler;
				}
			}
		}

		internal virtual RadioButton RadioButton4
		{
			[DebuggerNonUserCode]
			get
			{
				return this._RadioButton4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.RadioButton4_CheckedChanged);
				if (this._RadioButton4 != null)
				{
					this._RadioButton4.CheckedChanged -= handler;
				}
				this._RadioButton4 = value;
				if (this._RadioButton4 != null)
				{
					this._RadioButton4.CheckedChanged += handler;
				}
			}
		}

		internal virtual RadioButton RadioButton5
		{
			[DebuggerNonUserCode]
			get
			{
				return this._RadioButton5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.RadioButton5_CheckedChanged);
				if (this._RadioButton5 != null)
				{
					this._RadioButton5.CheckedChanged -= handler;
				}
				this._RadioButton5 = value;
				if (this._RadioButton5 != null)
				{
					this._RadioButton5.CheckedChanged += handler;
				}
			}
		}

		/// <summary>
		/// Holds the two group choices, RadioButton1 and RadioButton2, at y 66 inside Panel1, above
		/// GroupBox2.
		/// </summary>
		internal virtual GroupBox GroupBox1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._GroupBox1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._GroupBox1 = value;
			}
		}

		internal virtual RadioButton RadioButton1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._RadioButton1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.RadioButton1_CheckedChanged);
				if (this._RadioButton1 != null)
				{
					this._RadioButton1.CheckedChanged -= handler;
				}
				this._RadioButton1 = value;
				if (this._RadioButton1 != null)
				{
					this._RadioButton1.CheckedChanged += handler;
				}
			}
		}

		internal virtual RadioButton RadioButton2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._RadioButton2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.RadioButton2_CheckedChanged);
				if (this._RadioButton2 != null)
				{
					this._RadioButton2.CheckedChanged -= handler;
				}
				this._RadioButton2 = value;
				if (this._RadioButton2 != null)
				{
					this._RadioButton2.CheckedChanged += handler;
				}
			}
		}

		internal virtual Label Label3
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label3 = value;
			}
		}

		internal virtual Label Label2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label2 = value;
			}
		}

		/// <summary>
		/// Label1, Label4 and Label7 all sit at (4, 261) under TextBox1; Label2, Label5 and Label8
		/// share (4, 360) under TextBox2; Label3 and Label6 share (4, 467) under TextBox3. Each
		/// radio handler leaves at most one label of each stack visible, so a handler that is
		/// changed to show a label must also hide that label's stack-mates.
		/// </summary>
		internal virtual Label Label1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label1 = value;
			}
		}

		internal virtual Label Label8
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label8 = value;
			}
		}

		internal virtual Label Label7
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label7 = value;
			}
		}

		/// <summary>
		/// Label9, Label10 and Label11 head the upper block's three columns at x 210, 423 and 644.
		/// Label26, Label25 and Label24 repeat the same texts over the lower block, at y 280.
		/// </summary>
		internal virtual Label Label9
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label9 = value;
			}
		}

		internal virtual Label Label10
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label10 = value;
			}
		}

		internal virtual Label Label11
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label11 = value;
			}
		}

		/// <summary>
		/// Label12 to Label16 caption the upper rows at y 74, 102, 134, 167 and 196. Label23 down
		/// to Label19 reuse the same texts for the lower rows at y 303, 331, 363, 396 and 425, so a
		/// given row carries the same caption in both blocks.
		/// </summary>
		internal virtual Label Label12
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label12 = value;
			}
		}

		internal virtual Label Label13
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label13 = value;
			}
		}

		internal virtual Label Label14
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label14 = value;
			}
		}

		internal virtual Label Label15
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label15 = value;
			}
		}

		internal virtual Label Label16
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label16 = value;
			}
		}

		/// <summary>
		/// Label17 and Label18 are the two headings, in a 15.75-point font: Label17 over the upper
		/// block at y 9 and Label18 over the lower block at y 238.
		/// </summary>
		internal virtual Label Label17
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label17 = value;
			}
		}

		internal virtual Label Label18
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label18 = value;
			}
		}

		/// <summary>
		/// None of the thirty buttons has Text, and each is 64x13, so the row and column labels
		/// give them their meaning. In the upper block, Button1 to Button5 run down the first
		/// column at x 201, Button10 down to Button6 the second at x 418, and Button15 down to
		/// Button11 the third at x 632. Tab order follows each column from top to bottom.
		/// </summary>
		internal virtual Button Button1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				// As with the other controls, this setter is the only place Button1_Click is
				// attached. A button created but never assigned through the property would do
				// nothing when clicked.
				EventHandler handler = new EventHandler(this.Button1_Click);
				if (this._Button1 != null)
				{
					this._Button1.Click -= handler;
				}
				this._Button1 = value;
				if (this._Button1 != null)
				{
					this._Button1.Click += handler;
				}
			}
		}

		internal virtual Button Button2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button2_Click);
				if (this._Button2 != null)
				{
					this._Button2.Click -= handler;
				}
				this._Button2 = value;
				if (this._Button2 != null)
				{
					this._Button2.Click += handler;
				}
			}
		}

		internal virtual Button Button3
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button3_Click);
				if (this._Button3 != null)
				{
					this._Button3.Click -= handler;
				}
				this._Button3 = value;
				if (this._Button3 != null)
				{
					this._Button3.Click += handler;
				}
			}
		}

		internal virtual Button Button4
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button4_Click);
				if (this._Button4 != null)
				{
					this._Button4.Click -= handler;
				}
				this._Button4 = value;
				if (this._Button4 != null)
				{
					this._Button4.Click += handler;
				}
			}
		}

		internal virtual Button Button5
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button5_Click);
				if (this._Button5 != null)
				{
					this._Button5.Click -= handler;
				}
				this._Button5 = value;
				if (this._Button5 != null)
				{
					this._Button5.Click += handler;
				}
			}
		}

		internal virtual Button Button6
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button6_Click);
				if (this._Button6 != null)
				{
					this._Button6.Click -= handler;
				}
				this._Button6 = value;
				if (this._Button6 != null)
				{
					this._Button6.Click += handler;
				}
			}
		}

		internal virtual Button Button7
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button7_Click);
				if (this._Button7 != null)
				{
					this._Button7.Click -= handler;
				}
				this._Button7 = value;
				if (this._Button7 != null)
				{
					this._Button7.Click += handler;
				}
			}
		}

		internal virtual Button Button8
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button8_Click);
				if (this._Button8 != null)
				{
					this._Button8.Click -= handler;
				}
				this._Button8 = value;
				if (this._Button8 != null)
				{
					this._Button8.Click += handler;
				}
			}
		}

		internal virtual Button Button9
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button9_Click);
				if (this._Button9 != null)
				{
					this._Button9.Click -= handler;
				}
				this._Button9 = value;
				if (this._Button9 != null)
				{
					this._Button9.Click += handler;
				}
			}
		}

		internal virtual Button Button10
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button10_Click);
				if (this._Button10 != null)
				{
					this._Button10.Click -= handler;
				}
				this._Button10 = value;
				if (this._Button10 != null)
				{
					this._Button10.Click += handler;
				}
			}
		}

		internal virtual Button Button11
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button11_Click);
				if (this._Button11 != null)
				{
					this._Button11.Click -= handler;
				}
				this._Button11 = value;
				if (this._Button11 != null)
				{
					this._Button11.Click += handler;
				}
			}
		}

		internal virtual Button Button12
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button12_Click);
				if (this._Button12 != null)
				{
					this._Button12.Click -= handler;
				}
				this._Button12 = value;
				if (this._Button12 != null)
				{
					this._Button12.Click += handler;
				}
			}
		}

		internal virtual Button Button13
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button13_Click);
				if (this._Button13 != null)
				{
					this._Button13.Click -= handler;
				}
				this._Button13 = value;
				if (this._Button13 != null)
				{
					this._Button13.Click += handler;
				}
			}
		}

		internal virtual Button Button14
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button14_Click);
				if (this._Button14 != null)
				{
					this._Button14.Click -= handler;
				}
				this._Button14 = value;
				if (this._Button14 != null)
				{
					this._Button14.Click += handler;
				}
			}
		}

		internal virtual Button Button15
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button15_Click);
				if (this._Button15 != null)
				{
					this._Button15.Click -= handler;
				}
				this._Button15 = value;
				if (this._Button15 != null)
				{
					this._Button15.Click += handler;
				}
			}
		}

		/// <summary>
		/// In the lower block, Button30 down to Button26 form the first column at x 202, Button25
		/// down to Button21 the second at x 419, and Button20 down to Button16 the third at x 633,
		/// on rows y 303 to 425. Tab indexes 34 to 48 run down each column in that order.
		/// </summary>
		internal virtual Button Button16
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button16_Click);
				if (this._Button16 != null)
				{
					this._Button16.Click -= handler;
				}
				this._Button16 = value;
				if (this._Button16 != null)
				{
					this._Button16.Click += handler;
				}
			}
		}

		internal virtual Button Button17
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button17_Click);
				if (this._Button17 != null)
				{
					this._Button17.Click -= handler;
				}
				this._Button17 = value;
				if (this._Button17 != null)
				{
					this._Button17.Click += handler;
				}
			}
		}

		internal virtual Button Button18
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button18_Click);
				if (this._Button18 != null)
				{
					this._Button18.Click -= handler;
				}
				this._Button18 = value;
				if (this._Button18 != null)
				{
					this._Button18.Click += handler;
				}
			}
		}

		internal virtual Button Button19
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button19_Click);
				if (this._Button19 != null)
				{
					this._Button19.Click -= handler;
				}
				this._Button19 = value;
				if (this._Button19 != null)
				{
					this._Button19.Click += handler;
				}
			}
		}

		internal virtual Button Button20
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button20_Click);
				if (this._Button20 != null)
				{
					this._Button20.Click -= handler;
				}
				this._Button20 = value;
				if (this._Button20 != null)
				{
					this._Button20.Click += handler;
				}
			}
		}

		internal virtual Button Button21
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button21;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button21_Click);
				if (this._Button21 != null)
				{
					this._Button21.Click -= handler;
				}
				this._Button21 = value;
				if (this._Button21 != null)
				{
					this._Button21.Click += handler;
				}
			}
		}

		internal virtual Button Button22
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button22;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button22_Click);
				if (this._Button22 != null)
				{
					this._Button22.Click -= handler;
				}
				this._Button22 = value;
				if (this._Button22 != null)
				{
					this._Button22.Click += handler;
				}
			}
		}

		internal virtual Button Button23
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button23;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button23_Click);
				if (this._Button23 != null)
				{
					this._Button23.Click -= handler;
				}
				this._Button23 = value;
				if (this._Button23 != null)
				{
					this._Button23.Click += handler;
				}
			}
		}

		internal virtual Button Button24
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button24;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button24_Click);
				if (this._Button24 != null)
				{
					this._Button24.Click -= handler;
				}
				this._Button24 = value;
				if (this._Button24 != null)
				{
					this._Button24.Click += handler;
				}
			}
		}

		internal virtual Button Button25
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button25;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button25_Click);
				if (this._Button25 != null)
				{
					this._Button25.Click -= handler;
				}
				this._Button25 = value;
				if (this._Button25 != null)
				{
					this._Button25.Click += handler;
				}
			}
		}

		internal virtual Button Button26
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button26;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button26_Click);
				if (this._Button26 != null)
				{
					this._Button26.Click -= handler;
				}
				this._Button26 = value;
				if (this._Button26 != null)
				{
					this._Button26.Click += handler;
				}
			}
		}

		internal virtual Button Button27
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button27;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button27_Click);
				if (this._Button27 != null)
				{
					this._Button27.Click -= handler;
				}
				this._Button27 = value;
				if (this._Button27 != null)
				{
					this._Button27.Click += handler;
				}
			}
		}

		internal virtual Button Button28
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button28;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button28_Click);
				if (this._Button28 != null)
				{
					this._Button28.Click -= handler;
				}
				this._Button28 = value;
				if (this._Button28 != null)
				{
					this._Button28.Click += handler;
				}
			}
		}

		internal virtual Button Button29
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button29;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button29_Click);
				if (this._Button29 != null)
				{
					this._Button29.Click -= handler;
				}
				this._Button29 = value;
				if (this._Button29 != null)
				{
					this._Button29.Click += handler;
				}
			}
		}

		internal virtual Button Button30
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Button30;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				EventHandler handler = new EventHandler(this.Button30_Click);
				if (this._Button30 != null)
				{
					this._Button30.Click -= handler;
				}
				this._Button30 = value;
				if (this._Button30 != null)
				{
					this._Button30.Click += handler;
				}
			}
		}

		internal virtual Label Label19
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label19 = value;
			}
		}

		internal virtual Label Label20
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label20 = value;
			}
		}

		internal virtual Label Label21
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label21;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label21 = value;
			}
		}

		internal virtual Label Label22
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label22;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label22 = value;
			}
		}

		internal virtual Label Label23
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label23;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label23 = value;
			}
		}

		internal virtual Label Label24
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label24;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label24 = value;
			}
		}

		internal virtual Label Label25
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label25;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label25 = value;
			}
		}

		internal virtual Label Label26
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label26;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label26 = value;
			}
		}

		internal virtual LinkLabel LinkLabel2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._LinkLabel2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				// LinkClicked takes its own delegate type, LinkLabelLinkClickedEventHandler, but
				// the setter follows the same remove-then-add pattern as the button setters.
				LinkLabelLinkClickedEventHandler handler = new LinkLabelLinkClickedEventHandler(this.LinkLabel2_LinkClicked);
				if (this._LinkLabel2 != null)
				{
					this._LinkLabel2.LinkClicked -= handler;
				}
				this._LinkLabel2 = value;
				if (this._LinkLabel2 != null)
				{
					this._LinkLabel2.LinkClicked += handler;
				}
			}
		}

		/// <summary>
		/// LinkLabel1 (x 125) and LinkLabel2 (x 384) share the bottom line at y 493, below Panel2's
		/// bottom edge at y 470, so they stay clickable while the grid is covered.
		/// </summary>
		internal virtual LinkLabel LinkLabel1
		{
			[DebuggerNonUserCode]
			get
			{
				return this._LinkLabel1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				LinkLabelLinkClickedEventHandler handler = new LinkLabelLinkClickedEventHandler(this.LinkLabel1_LinkClicked);
				if (this._LinkLabel1 != null)
				{
					this._LinkLabel1.LinkClicked -= handler;
				}
				this._LinkLabel1 = value;
				if (this._LinkLabel1 != null)
				{
					this._LinkLabel1.LinkClicked += handler;
				}
			}
		}

		/// <summary>
		/// A single line of text at y 473, just below the area Panel2 covers.
		/// </summary>
		internal virtual Label Label27
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Label27;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Label27 = value;
			}
		}

		/// <summary>
		/// An empty panel at (128, 4), 633x466, spanning x 128 to 761 and y 4 to 470: the whole
		/// grid together with its headings. It is the first control added to the form, which puts
		/// it at the front of the z-order. Only PictureBox1_Click hides it, and nothing in this
		/// class shows it again.
		/// </summary>
		internal virtual Panel Panel2
		{
			[DebuggerNonUserCode]
			get
			{
				return this._Panel2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				this._Panel2 = value;
			}
		}

		/// <summary>
		/// Checking RadioButton1 raises RadioButton1_CheckedChanged, the only code that gives
		/// declension its first value. Without this line declension stays null until the user picks
		/// a group, and every caption label stays visible on top of its stack-mates.
		/// </summary>
		private void Form1_Load(object sender, EventArgs e)
		{
			// Starts in the first group, so one set of boxes and captions shows.
			this.RadioButton1.Checked = true;
		}

		/// <summary>
		/// Puts the form in the first-group state. The handler does not test Checked, so it also
		/// runs when choosing RadioButton2 clears RadioButton1. Both handlers then run for a single
		/// click, and declension and the visible set end up as whichever handler ran last leaves
		/// them.
		/// </summary>
		private void RadioButton1_CheckedChanged(object sender, EventArgs e)
		{
			// PictureBox1_Click and the first branch of every grid button compare declension with
			// this same g.ac(302670405) call. Each comparison uses CompareString with a binary,
			// case-sensitive test.
			this.declension = g.ac(302670405);
			// The sub-choice buttons are unchecked as well as hidden, so re-picking one after
			// switching back raises CheckedChanged again. What their handlers do here is undone
			// by the lines below.
			this.RadioButton3.Checked = false;
			this.RadioButton4.Checked = false;
			this.RadioButton5.Checked = false;
			// Cleared after the unchecks, so no sub-choice from an earlier visit to the second
			// group carries over into the first group.
			this.terminations = string.Empty;
			// Hiding the sub-choices keeps them from being picked again until RadioButton2 is
			// chosen.
			this.RadioButton3.Hide();
			this.RadioButton4.Hide();
			this.RadioButton5.Hide();
			this.Label1.Hide();
			this.Label2.Hide();
			this.Label3.Hide();
			this.Label4.Show();
			this.Label5.Show();
			this.Label6.Show();
			this.TextBox1.Show();
			this.TextBox2.Show();
			this.TextBox3.Show();
			this.Label7.Hide();
			this.Label8.Hide();
		}

		/// <summary>
		/// Enters the second group with no sub-choice yet: every entry box and caption is hidden,
		/// and only RadioButton3 to RadioButton5 appear. Choosing RadioButton2 clears RadioButton1,
		/// whose handler unchecks all three sub-choices, so the first one picked here always raises
		/// CheckedChanged.
		/// </summary>
		private void RadioButton2_CheckedChanged(object sender, EventArgs e)
		{
			// RadioButton5_CheckedChanged passes the same argument, 302670410, for terminations.
			// The two fields are only ever compared with g.ac results, never with each other.
			this.declension = g.ac(302670410);
			// Reset on every entry to the second group. The sub-choice, and with it the cut
			// PictureBox1_Click applies, must be picked again after each switch of group.
			this.terminations = string.Empty;
			this.TextBox1.Hide();
			this.TextBox2.Hide();
			this.TextBox3.Hide();
			this.RadioButton3.Show();
			this.RadioButton4.Show();
			this.RadioButton5.Show();
			this.Label4.Hide();
			this.Label5.Hide();
			this.Label6.Hide();
			this.Label8.Hide();
			this.Label7.Hide();
			this.Label1.Hide();
			this.Label2.Hide();
			this.Label3.Hide();
		}

		/// <summary>
		/// Shows TextBox1 and TextBox2, captioned by Label7 and Label8. Like the group handlers,
		/// these three handlers do not test Checked. Moving from one sub-choice to another
		/// therefore runs the cleared button's handler as well as the new one's, and terminations
		/// and the visible set end as the later run leaves them.
		/// </summary>
		private void RadioButton3_CheckedChanged(object sender, EventArgs e)
		{
			// With this value, PictureBox1_Click cuts two characters, and Button1, Button10,
			// Button12 and Button15 show TextBox1 as typed instead of stem plus ending.
			this.terminations = g.ac(302670386);
			this.TextBox1.Show();
			this.Label8.Show();
			this.Label7.Show();
			this.TextBox2.Show();
			this.TextBox3.Hide();
			this.Label1.Hide();
			this.Label2.Hide();
			this.Label3.Hide();
			this.Label4.Hide();
			this.Label5.Hide();
			this.Label6.Hide();
		}

		/// <summary>
		/// Shows TextBox1 and TextBox2, captioned by Label1 and Label2.
		/// </summary>
		private void RadioButton4_CheckedChanged(object sender, EventArgs e)
		{
			// This is the only terminations value that makes PictureBox1_Click cut one character
			// instead of two. In Button1 it is also the only sub-choice that builds stem plus
			// ending rather than showing TextBox1.
			this.terminations = g.ac(302670394);
			this.TextBox1.Show();
			this.TextBox2.Show();
			this.TextBox3.Hide();
			this.Label1.Show();
			this.Label2.Show();
			this.Label3.Hide();
			this.Label4.Hide();
			this.Label5.Hide();
			this.Label6.Hide();
			this.Label7.Hide();
			this.Label8.Hide();
		}

		/// <summary>
		/// Shows all three entry boxes, captioned by Label1 to Label3.
		/// </summary>
		private void RadioButton5_CheckedChanged(object sender, EventArgs e)
		{
			// PictureBox1_Click cuts two characters for this value. Button10, Button12 and
			// Button15 treat it like RadioButton4 and build stem plus ending, while Button1 treats
			// it like RadioButton3 and shows TextBox1.
			this.terminations = g.ac(302670410);
			this.TextBox1.Show();
			this.TextBox2.Show();
			this.TextBox3.Show();
			this.Label1.Show();
			this.Label2.Show();
			this.Label3.Show();
			this.Label4.Hide();
			this.Label5.Hide();
			this.Label6.Hide();
			this.Label7.Hide();
			this.Label8.Hide();
		}

		private void PictureBox1_Click(object sender, EventArgs e)
		{
			// The stem is TextBox2 less its ending: one letter for the first group and for two
			// terminations, two otherwise. An entry too short to cut leaves the grid covered.
			this.form = this.TextBox2.Text;
			// Strings.Len returns 0 for an empty or null text, and cut is at least 1, so a blank
			// TextBox2 never passes the length check.
			this.count = Strings.Len(this.form);
			int cut = 2;
			// Worked example: a 5-character entry under the first group gives count 5 and cut 1,
			// so stem keeps the first 4 characters. Under RadioButton3 or RadioButton5 the cut is
			// 2 and stem keeps 3. The test runs at click time, so changing the radio choice
			// afterwards does not recut stem.
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0 || Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
			{
				cut = 1;
			}
			// When count equals cut, stem becomes empty but the grid is still uncovered. When the
			// check fails, stem keeps whatever an earlier click stored, or null if there was none.
			if (this.count >= cut)
			{
				this.stem = Strings.Left(this.form, this.count - cut);
				// Hiding an already hidden panel has no effect, so repeated clicks only recompute
				// stem.
				this.Panel2.Hide();
			}
		}

		/// <summary>
		/// Every grid handler has this shape. A first-group block sets ending and shows this
		/// button's prefix, stem and ending. A second-group block chooses the ending by
		/// terminations. The message box is OK-only and titled with g.ac(302670337), which all
		/// thirty buttons share, while each button has its own prefix. Nothing here recomputes
		/// stem, so the output always reflects TextBox2 as it was at the last PictureBox1 click.
		/// </summary>
		private void Button1_Click(object sender, EventArgs e)
		{
			// The two group tests are separate ifs, not else-if, so both are evaluated on every
			// click.
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670641);
				// C# string concatenation treats a null stem as empty, so before any successful
				// picture click the box shows only the prefix and the ending.
				Interaction.MsgBox(g.ac(302670630) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				// Under RadioButton3 and RadioButton5 this button shows TextBox1 as typed,
				// ignoring stem and leaving ending untouched. Under RadioButton4 it builds stem
				// plus g.ac(302670597). The box is shown inside each arm, so a click that matches
				// no arm shows nothing.
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					Interaction.MsgBox(g.ac(302670630) + this.TextBox1.Text, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
					Interaction.MsgBox(g.ac(302670630) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					Interaction.MsgBox(g.ac(302670630) + this.TextBox1.Text, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
			}
		}

		/// <summary>
		/// Upper block, first column, second row. First group: ending g.ac(302670602). Second
		/// group: all three arms pick g.ac(302670597), the same ending as Button9 and Button14 on
		/// that row, so the sub-choice changes the output only through the cut that shaped stem.
		/// </summary>
		private void Button2_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670602);
				Interaction.MsgBox(g.ac(302670066) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				// The box is shown after the chain, outside the arms, so it appears even if no arm
				// matched. In that case ending keeps whatever value the previous grid click
				// stored.
				Interaction.MsgBox(g.ac(302670066) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper first column, third row. First group: g.ac(302670035). Second group:
		/// g.ac(302670602) for every sub-choice, as in Button8 and Button13 on the same row.
		/// </summary>
		private void Button3_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670035);
				Interaction.MsgBox(g.ac(302670043) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				Interaction.MsgBox(g.ac(302670043) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper first column, fourth row. First group: g.ac(302670010). Second group:
		/// g.ac(302669966) for every sub-choice, matching Button7 beside it. Button12, in the third
		/// column of this row, is the one whose ending varies by sub-choice.
		/// </summary>
		private void Button4_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670010);
				Interaction.MsgBox(g.ac(302669987) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669966);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669966);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669966);
				}
				Interaction.MsgBox(g.ac(302669987) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper first column, fifth row. Its endings equal Button3's, g.ac(302670035) and then
		/// g.ac(302670602); only the prefix differs.
		/// </summary>
		private void Button5_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670035);
				Interaction.MsgBox(g.ac(302669943) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				Interaction.MsgBox(g.ac(302669943) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper second column, fifth row. First group: g.ac(302670215), the same as Button10,
		/// Button17 and Button20. Second group: g.ac(302670602) for every sub-choice.
		/// </summary>
		private void Button6_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670215);
				Interaction.MsgBox(g.ac(302671611) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				Interaction.MsgBox(g.ac(302671611) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper second column, fourth row. First group: g.ac(302670100), which no other button
		/// uses. Second group: g.ac(302669966), as in Button4.
		/// </summary>
		private void Button7_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670100);
				Interaction.MsgBox(g.ac(302670109) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669966);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669966);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669966);
				}
				Interaction.MsgBox(g.ac(302670109) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper second column, third row. First group: g.ac(302670189), shared with Button9 and
		/// Button25. Second group: g.ac(302670602).
		/// </summary>
		private void Button8_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670189);
				Interaction.MsgBox(g.ac(302670130) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				Interaction.MsgBox(g.ac(302670130) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper second column, second row. First group: g.ac(302670189), the same as Button8 below
		/// it. Second group: g.ac(302670597), as in Button2 and Button14.
		/// </summary>
		private void Button9_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670189);
				Interaction.MsgBox(g.ac(302670162) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				Interaction.MsgBox(g.ac(302670162) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper second column, first row. First group: g.ac(302670215). In the second group,
		/// RadioButton3 shows TextBox1 as typed, while RadioButton4 and RadioButton5 both build
		/// stem plus g.ac(302670597). As in Button1, the box is shown only inside a matching arm.
		/// </summary>
		private void Button10_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670215);
				Interaction.MsgBox(g.ac(302670223) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					// Shows TextBox1 without touching ending, so ending still holds whatever the
					// previous grid click stored.
					Interaction.MsgBox(g.ac(302670223) + this.TextBox1.Text, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
					Interaction.MsgBox(g.ac(302670223) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670597);
					Interaction.MsgBox(g.ac(302670223) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
			}
		}

		/// <summary>
		/// Upper third column, fifth row. Same endings as Button13, g.ac(302670035) and then
		/// g.ac(302670602); only the prefix differs.
		/// </summary>
		private void Button11_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670035);
				Interaction.MsgBox(g.ac(302671761) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				Interaction.MsgBox(g.ac(302671761) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper third column, fourth row. First group: g.ac(302670010). In the second group,
		/// RadioButton3 shows TextBox1, and RadioButton4 and RadioButton5 build stem plus
		/// g.ac(302671370), an ending otherwise used only by Button15.
		/// </summary>
		private void Button12_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670010);
				Interaction.MsgBox(g.ac(302671794) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					Interaction.MsgBox(g.ac(302671794) + this.TextBox1.Text, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302671370);
					Interaction.MsgBox(g.ac(302671794) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302671370);
					Interaction.MsgBox(g.ac(302671794) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
			}
		}

		/// <summary>
		/// Upper third column, third row. First group: g.ac(302670035), as in Button3, Button5 and
		/// Button11. Second group: g.ac(302670602).
		/// </summary>
		private void Button13_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670035);
				Interaction.MsgBox(g.ac(302671827) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670602);
				}
				Interaction.MsgBox(g.ac(302671827) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper third column, second row. First group: g.ac(302670602), the same as Button2 and
		/// Button30. Second group: g.ac(302670597).
		/// </summary>
		private void Button14_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670602);
				Interaction.MsgBox(g.ac(302671858) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				Interaction.MsgBox(g.ac(302671858) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Upper third column, first row. Same branch layout as Button12: g.ac(302670010) for the
		/// first group and g.ac(302671370) for RadioButton4 and RadioButton5, while RadioButton3
		/// shows TextBox1.
		/// </summary>
		private void Button15_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670010);
				Interaction.MsgBox(g.ac(302671407) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					Interaction.MsgBox(g.ac(302671407) + this.TextBox1.Text, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302671370);
					Interaction.MsgBox(g.ac(302671407) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302671370);
					Interaction.MsgBox(g.ac(302671407) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
				}
			}
		}

		/// <summary>
		/// Lower third column, fifth row. First group: g.ac(302670597); second group:
		/// g.ac(302670315). Every button in the lower block's third and fifth rows (Button16, 18,
		/// 21, 23, 26 and 28) uses this same pair and differs only in prefix.
		/// </summary>
		private void Button16_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670597);
				Interaction.MsgBox(g.ac(302671097) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				Interaction.MsgBox(g.ac(302671097) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower third column, fourth row. First group: g.ac(302670215); second group:
		/// g.ac(302671711), the pair Button20 also uses.
		/// </summary>
		private void Button17_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670215);
				Interaction.MsgBox(g.ac(302671640) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302671711);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302671711);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302671711);
				}
				Interaction.MsgBox(g.ac(302671640) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower third column, third row. Same pair as Button16: g.ac(302670597), then
		/// g.ac(302670315).
		/// </summary>
		private void Button18_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670597);
				Interaction.MsgBox(g.ac(302671655) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				Interaction.MsgBox(g.ac(302671655) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower third column, second row. First group: g.ac(302669882), shared with Button29.
		/// Second group: g.ac(302669824), which every button on the lower second row uses.
		/// </summary>
		private void Button19_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302669882);
				Interaction.MsgBox(g.ac(302671684) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				Interaction.MsgBox(g.ac(302671684) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower third column, first row. Same endings as Button17, so in this column only the
		/// prefix tells rows one and four apart.
		/// </summary>
		private void Button20_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670215);
				Interaction.MsgBox(g.ac(302671742) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302671711);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302671711);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302671711);
				}
				Interaction.MsgBox(g.ac(302671742) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower second column, fifth row. Uses the lower block's shared third- and fifth-row pair,
		/// g.ac(302670597) then g.ac(302670315).
		/// </summary>
		private void Button21_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670597);
				Interaction.MsgBox(g.ac(302671437) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				Interaction.MsgBox(g.ac(302671437) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower second column, fourth row. First group: g.ac(302671460), which no other button
		/// uses. Second group: g.ac(302670597), as in Button27 on the same row.
		/// </summary>
		private void Button22_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302671460);
				Interaction.MsgBox(g.ac(302671469) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				Interaction.MsgBox(g.ac(302671469) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower second column, third row. Uses g.ac(302670597) then g.ac(302670315), like the rest
		/// of that row.
		/// </summary>
		private void Button23_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670597);
				Interaction.MsgBox(g.ac(302671488) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				Interaction.MsgBox(g.ac(302671488) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower second column, second row. First group: g.ac(302671547), used only by this button.
		/// Second group: g.ac(302669824), the lower second-row ending.
		/// </summary>
		private void Button24_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302671547);
				Interaction.MsgBox(g.ac(302671534) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				Interaction.MsgBox(g.ac(302671534) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower second column, first row. First group: g.ac(302670189), as in Button8 and Button9.
		/// Second group: g.ac(302669877), shared with Button30.
		/// </summary>
		private void Button25_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670189);
				Interaction.MsgBox(g.ac(302671579) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669877);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669877);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669877);
				}
				Interaction.MsgBox(g.ac(302671579) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower first column, fifth row. Uses the shared third- and fifth-row pair,
		/// g.ac(302670597) then g.ac(302670315).
		/// </summary>
		private void Button26_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670597);
				Interaction.MsgBox(g.ac(302670244) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				Interaction.MsgBox(g.ac(302670244) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower first column, fourth row. First group: g.ac(302670302), used only by this button.
		/// Second group: g.ac(302670597), as in Button22.
		/// </summary>
		private void Button27_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670302);
				Interaction.MsgBox(g.ac(302670279) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670597);
				}
				Interaction.MsgBox(g.ac(302670279) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower first column, third row. Same pair as Button26.
		/// </summary>
		private void Button28_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670597);
				Interaction.MsgBox(g.ac(302670326) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302670315);
				}
				Interaction.MsgBox(g.ac(302670326) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower first column, second row. Same endings as Button19: g.ac(302669882), then
		/// g.ac(302669824).
		/// </summary>
		private void Button29_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302669882);
				Interaction.MsgBox(g.ac(302669857) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669824);
				}
				Interaction.MsgBox(g.ac(302669857) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Lower first column, first row. First group: g.ac(302670602); second group:
		/// g.ac(302669877), as in Button25.
		/// </summary>
		private void Button30_Click(object sender, EventArgs e)
		{
			if (Operators.CompareString(this.declension, g.ac(302670405), false) == 0)
			{
				this.ending = g.ac(302670602);
				Interaction.MsgBox(g.ac(302669908) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
			if (Operators.CompareString(this.declension, g.ac(302670410), false) == 0)
			{
				if (Operators.CompareString(this.terminations, g.ac(302670386), false) == 0)
				{
					this.ending = g.ac(302669877);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670394), false) == 0)
				{
					this.ending = g.ac(302669877);
				}
				else if (Operators.CompareString(this.terminations, g.ac(302670410), false) == 0)
				{
					this.ending = g.ac(302669877);
				}
				Interaction.MsgBox(g.ac(302669908) + this.stem + this.ending, MsgBoxStyle.OkOnly, g.ac(302670337));
			}
		}

		/// <summary>
		/// Process.Start(string) launches whatever target the g.ac call returns. Any exception it
		/// throws, for example when nothing can open that target, is not caught here and leaves the
		/// handler.
		/// </summary>
		private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			Process.Start(g.ac(302671064));
		}

		/// <summary>
		/// Works like LinkLabel1 with a different g.ac argument. The link is not marked as visited,
		/// since LinkVisited is never set.
		/// </summary>
		private void LinkLabel2_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
		{
			Process.Start(g.ac(302671022));
		}

		/// <summary>
		/// Container for disposable components. Dispose only touches it when it is non-null.
		/// </summary>
		private IContainer components;

		/// <summary>
		/// Each backing field below is reached through its matching property, and
		/// AccessedThroughProperty records that pairing. Writing a field directly would bypass the
		/// setter that attaches the control's event handlers.
		/// </summary>
		[AccessedThroughProperty("Panel1")]
		private Panel _Panel1;

		[AccessedThroughProperty("PictureBox1")]
		private PictureBox _PictureBox1;

		[AccessedThroughProperty("TextBox1")]
		private TextBox _TextBox1;

		[AccessedThroughProperty("TextBox2")]
		private TextBox _TextBox2;

		[AccessedThroughProperty("Label6")]
		private Label _Label6;

		[AccessedThroughProperty("Label5")]
		private Label _Label5;

		[AccessedThroughProperty("Label4")]
		private Label _Label4;

		[AccessedThroughProperty("TextBox3")]
		private TextBox _TextBox3;

		[AccessedThroughProperty("GroupBox2")]
		private GroupBox _GroupBox2;

		[AccessedThroughProperty("RadioButton3")]
		private RadioButton _RadioButton3;

		[AccessedThroughProperty("RadioButton4")]
		private RadioButton _RadioButton4;

		[AccessedThroughProperty("RadioButton5")]
		private RadioButton _RadioButton5;

		[AccessedThroughProperty("GroupBox1")]
		private GroupBox _GroupBox1;

		[AccessedThroughProperty("RadioButton1")]
		private RadioButton _RadioButton1;

		[AccessedThroughProperty("RadioButton2")]
		private RadioButton _RadioButton2;

		[AccessedThroughProperty("Label3")]
		private Label _Label3;

		[AccessedThroughProperty("Label2")]
		private Label _Label2;

		[AccessedThroughProperty("Label1")]
		private Label _Label1;

		[AccessedThroughProperty("Label8")]
		private Label _Label8;

		[AccessedThroughProperty("Label7")]
		private Label _Label7;

		[AccessedThroughProperty("Label9")]
		private Label _Label9;

		[AccessedThroughProperty("Label10")]
		private Label _Label10;

		[AccessedThroughProperty("Label11")]
		private Label _Label11;

		[AccessedThroughProperty("Label12")]
		private Label _Label12;

		[AccessedThroughProperty("Label13")]
		private Label _Label13;

		[AccessedThroughProperty("Label14")]
		private Label _Label14;

		[AccessedThroughProperty("Label15")]
		private Label _Label15;

		[AccessedThroughProperty("Label16")]
		private Label _Label16;

		[AccessedThroughProperty("Label17")]
		private Label _Label17;

		[AccessedThroughProperty("Label18")]
		private Label _Label18;

		[AccessedThroughProperty("Button1")]
		private Button _Button1;

		[AccessedThroughProperty("Button2")]
		private Button _Button2;

		[AccessedThroughProperty("Button3")]
		private Button _Button3;

		[AccessedThroughProperty("Button4")]
		private Button _Button4;

		[AccessedThroughProperty("Button5")]
		private Button _Button5;

		[AccessedThroughProperty("Button6")]
		private Button _Button6;

		[AccessedThroughProperty("Button7")]
		private Button _Button7;

		[AccessedThroughProperty("Button8")]
		private Button _Button8;

		[AccessedThroughProperty("Button9")]
		private Button _Button9;

		[AccessedThroughProperty("Button10")]
		private Button _Button10;

		[AccessedThroughProperty("Button11")]
		private Button _Button11;

		[AccessedThroughProperty("Button12")]
		private Button _Button12;

		[AccessedThroughProperty("Button13")]
		private Button _Button13;

		[AccessedThroughProperty("Button14")]
		private Button _Button14;

		[AccessedThroughProperty("Button15")]
		private Button _Button15;

		[AccessedThroughProperty("Button16")]
		private Button _Button16;

		[AccessedThroughProperty("Button17")]
		private Button _Button17;

		[AccessedThroughProperty("Button18")]
		private Button _Button18;

		[AccessedThroughProperty("Button19")]
		private Button _Button19;

		[AccessedThroughProperty("Button20")]
		private Button _Button20;

		[AccessedThroughProperty("Button21")]
		private Button _Button21;

		[AccessedThroughProperty("Button22")]
		private Button _Button22;

		[AccessedThroughProperty("Button23")]
		private Button _Button23;

		[AccessedThroughProperty("Button24")]
		private Button _Button24;

		[AccessedThroughProperty("Button25")]
		private Button _Button25;

		[AccessedThroughProperty("Button26")]
		private Button _Button26;

		[AccessedThroughProperty("Button27")]
		private Button _Button27;

		[AccessedThroughProperty("Button28")]
		private Button _Button28;

		[AccessedThroughProperty("Button29")]
		private Button _Button29;

		[AccessedThroughProperty("Button30")]
		private Button _Button30;

		[AccessedThroughProperty("Label19")]
		private Label _Label19;

		[AccessedThroughProperty("Label20")]
		private Label _Label20;

		[AccessedThroughProperty("Label21")]
		private Label _Label21;

		[AccessedThroughProperty("Label22")]
		private Label _Label22;

		[AccessedThroughProperty("Label23")]
		private Label _Label23;

		[AccessedThroughProperty("Label24")]
		private Label _Label24;

		[AccessedThroughProperty("Label25")]
		private Label _Label25;

		[AccessedThroughProperty("Label26")]
		private Label _Label26;

		[AccessedThroughProperty("LinkLabel2")]
		private LinkLabel _LinkLabel2;

		[AccessedThroughProperty("LinkLabel1")]
		private LinkLabel _LinkLabel1;

		[AccessedThroughProperty("Label27")]
		private Label _Label27;

		[AccessedThroughProperty("Panel2")]
		private Panel _Panel2;

		/// <summary>
		/// Group string, set by the RadioButton1 and RadioButton2 handlers. PictureBox1_Click and
		/// the outer tests of every grid button read it.
		/// </summary>
		private string declension;

		/// <summary>
		/// Sub-choice string, set by the RadioButton3 to RadioButton5 handlers and emptied by both
		/// group handlers.
		/// </summary>
		private string terminations;

		/// <summary>
		/// Written only by PictureBox1_Click; it stays null until a click passes the length check.
		/// Every grid button that builds a form reads it.
		/// </summary>
		private string stem;

		/// <summary>
		/// Length of form at the last PictureBox1 click; only PictureBox1_Click uses it.
		/// </summary>
		private int count;

		/// <summary>
		/// Ending string chosen by the most recent grid click that assigned one. It persists
		/// between clicks.
		/// </summary>
		private string ending;

		/// <summary>
		/// Copy of TextBox2.Text taken at the last PictureBox1 click.
		/// </summary>
		private string form;
	}
}
