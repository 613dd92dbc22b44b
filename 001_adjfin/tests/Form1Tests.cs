/*
 * These tests drive a shown Form1 through reflection on its non-public members. They pick radio
 * buttons, type into three text boxes and click the picture box. They then click grid buttons and
 * read the text of the message box each click opens. xUnit builds a new class instance for every
 * test, so each case starts from an untouched form, which Dispose closes. The tests check which
 * inputs are visible for each choice, whether the covering panel hides after input, and the shape
 * of the text each cell reports.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using adjfin;
using Xunit;

namespace adjfinTests
{
	// Each test drives a fresh Form1 as Main makes it: new Form1(), shown, so Form1_Load has run.
	public class Form1Tests : IDisposable
	{
		/// <summary>
		/// The form's properties, Control.OnClick and the message box's text field are all
		/// non-public, so every lookup here uses these flags.
		/// </summary>
		private const BindingFlags Hidden = BindingFlags.Instance | BindingFlags.NonPublic;
		private readonly Form1 form = new Form1();

		public Form1Tests()
		{
			this.form.Show();
			// Pumps the messages queued by Show before the test body runs.
			Application.DoEvents();
		}

		public void Dispose()
		{
			this.form.Close();
			this.form.Dispose();
		}

		private T Get<T>(string name)
		{
			// GetProperty returns null for an unknown name, so a misspelled name fails with a
			// NullReferenceException here.
			return (T)typeof(Form1).GetProperty(name, Hidden).GetValue(this.form);
		}

		private void Choose(params string[] radios)
		{
			foreach (string r in radios)
			{
				// Radios are checked in the given order, so a sequence replays the user's clicks
				// and its last entry in each group decides the state.
				this.Get<RadioButton>(r).Checked = true;
			}
		}

		// Types the boxes and clicks the picture through the Click wiring the form sets up.
		private void Compute(string box1, string box2, string box3 = "")
		{
			this.Get<TextBox>("TextBox1").Text = box1;
			this.Get<TextBox>("TextBox2").Text = box2;
			this.Get<TextBox>("TextBox3").Text = box3;
			// PictureBox has no PerformClick, so OnClick is called directly to raise the Click
			// handlers.
			typeof(Control).GetMethod("OnClick", Hidden).Invoke(this.Get<PictureBox>("PictureBox1"), new object[] { EventArgs.Empty });
		}

		// Clicks a cell and returns the text of the message box it shows (null if none), closing it.
		private string Cell(string button)
		{
			string text = null, caption = null;
			Timer timer = new Timer { Interval = 50 };
			// MessageBox.Show runs a modal loop on this thread, so this timer still ticks while
			// the box is open and can find, read and close it.
			timer.Tick += (s, e) =>
			{
				Form box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.GetType().Name == "MessageBoxForm");
				if (box != null)
				{
					timer.Stop();
					text = (string)box.GetType().GetField("msgbox_text", Hidden).GetValue(box);
					caption = box.Text;
					box.Close();
				}
			};
			timer.Start();
			this.Get<Button>(button).PerformClick();
			timer.Stop();
			timer.Dispose();
			// A caption is required only when a box appeared; with no box both sides are null.
			Assert.Equal(text == null ? null : "302670337", caption);
			return text;
		}

		private string[] Visible(params string[] names)
		{
			// Names come back in argument order, and Control.Visible is also false when a parent
			// is hidden.
			return names.Where(n => this.Get<Control>(n).Visible).ToArray();
		}

		private static readonly string[] Inputs =
		{
			"RadioButton3", "RadioButton4", "RadioButton5", "TextBox1", "TextBox2", "TextBox3",
			"Label1", "Label2", "Label3", "Label4", "Label5", "Label6", "Label7", "Label8",
		};

		[Fact]
		public void StartsInFirstGroupWithGridCovered()
		{
			Assert.True(this.form.Visible);
			Assert.True(this.Get<RadioButton>("RadioButton1").Checked);
			Assert.Equal(new[] { "TextBox1", "TextBox2", "TextBox3", "Label4", "Label5", "Label6" }, this.Visible(Inputs));
			Assert.True(this.Get<Panel>("Panel2").Visible);
		}

		[Theory]
		[InlineData("RadioButton2", "RadioButton3 RadioButton4 RadioButton5")]
		[InlineData("RadioButton2 RadioButton3", "RadioButton3 RadioButton4 RadioButton5 TextBox1 TextBox2 Label7 Label8")]
		[InlineData("RadioButton2 RadioButton4", "RadioButton3 RadioButton4 RadioButton5 TextBox1 TextBox2 Label1 Label2")]
		[InlineData("RadioButton2 RadioButton5", "RadioButton3 RadioButton4 RadioButton5 TextBox1 TextBox2 TextBox3 Label1 Label2 Label3")]
		[InlineData("RadioButton2 RadioButton3 RadioButton1", "TextBox1 TextBox2 TextBox3 Label4 Label5 Label6")]
		[InlineData("RadioButton2 RadioButton3 RadioButton1 RadioButton2 RadioButton3", "RadioButton3 RadioButton4 RadioButton5 TextBox1 TextBox2 Label7 Label8")]
		public void ChoiceShowsItsBoxesAndCaptions(string radios, string shown)
		{
			this.Choose(radios.Split(' '));
			Assert.Equal(shown.Split(' '), this.Visible(Inputs));
		}

		[Fact]
		public void EveryCellShowsItsFormOfTheStem()
		{
			this.Compute("bonus", "bona", "bonum");
			Assert.False(this.Get<Panel>("Panel2").Visible);
			Button cell = this.Get<Button>("Button1");
			// Skipping invisible children, the topmost control at the cell's corner is the cell
			// itself, so nothing visible covers the grid.
			Assert.Same(cell, this.form.GetChildAtPoint(cell.Location + new System.Drawing.Size(5, 5), GetChildAtPointSkip.Invisible));
			for (int i = 1; i <= 30; i++)
			{
				// For "bonus" and "bona" the stem is "bon", and each cell's text must wrap it in
				// digit tokens.
				Assert.Matches("^[0-9]+bon[0-9]+$", this.Cell("Button" + i));
			}
		}

		// Button2 builds stem plus ending under every choice.
		[Theory]
		[InlineData("RadioButton1", "bonus", "bona", "bon")]
		[InlineData("RadioButton2 RadioButton3", "felix", "felicis", "felic")]
		[InlineData("RadioButton2 RadioButton4", "fortis", "forte", "fort")]
		[InlineData("RadioButton2 RadioButton5", "acer", "acris", "acr")]
		public void StemCutsTheEndingOfTheChoice(string radios, string box1, string box2, string stem)
		{
			this.Choose(radios.Split(' '));
			this.Compute(box1, box2);
			Assert.Matches("^[0-9]+" + stem + "[0-9]+$", this.Cell("Button2"));
		}

		[Theory]
		[InlineData("RadioButton3", "Button1", "302670630")]
		[InlineData("RadioButton3", "Button10", "302670223")]
		[InlineData("RadioButton3", "Button12", "302671794")]
		[InlineData("RadioButton3", "Button15", "302671407")]
		[InlineData("RadioButton5", "Button1", "302670630")]
		public void NominativeCellsEchoTheFirstBox(string radio, string button, string prefix)
		{
			this.Choose("RadioButton2", radio);
			this.Compute("felix", "felicis");
			// The cell text must be the fixed prefix followed by the first box's text exactly as
			// typed.
			Assert.Equal(prefix + "felix", this.Cell(button));
		}

		[Fact]
		public void EntryTooShortLeavesTheGridCovered()
		{
			this.Choose("RadioButton2", "RadioButton3");
			// One-letter entries leave no stem, so the grid must stay covered.
			this.Compute("x", "f");
			Assert.True(this.Get<Panel>("Panel2").Visible);
		}
	}
}
