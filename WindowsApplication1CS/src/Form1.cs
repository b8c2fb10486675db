/*
 * Drives a demo window of LED-strip controls, most of them fully set up by InitializeComponent and
 * then left alone. Every 500 ms, Timer1 writes random values into every Led except Led12. Led12 is
 * the only strip whose change event is wired, and its handler copies the value into lblBinary.
 * Led9 is handled apart: Form1_Load turns off its AutoRedraw, so both paths that change it (the
 * tick and the glass checkbox) call cstRedrawDynamic themselves.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using ZALVAREX.Win.LEDComponent;

namespace WindowsApplication1
{
	public class Form1 : System.Windows.Forms.Form
	{
		public Form1()
		{
			InitializeComponent();
		}

		#region Members

		/// <summary>
		/// The same LedItem instances go into the Leds collections of many controls: Led1–Led8 each
		/// hold all 40, Led12 the first 32, Led9 and Led10 the first 10, and most two-item strips
		/// hold LedItem1 and LedItem2.
		/// </summary>
		private ZALVAREX.Win.LEDComponent.LedItem LedItem1;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem2;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem3;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem4;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem5;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem6;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem7;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem8;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem9;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem10;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem11;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem12;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem13;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem14;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem15;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem16;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem17;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem18;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem19;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem20;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem21;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem22;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem23;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem24;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem25;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem26;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem27;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem28;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem29;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem30;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem31;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem32;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem33;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem34;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem35;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem36;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem37;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem38;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem39;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem40;
		/// <summary>
		/// Created enabled with a 500 ms interval, so no code here starts it.
		/// </summary>
		private System.Windows.Forms.Timer Timer1;
		private ZALVAREX.Win.LEDComponent.CaptionItem CaptionItem1;
		/// <summary>
		/// Each Led gets a single style, and styles are shared; for example, LedStyleItem1 serves
		/// Led1–Led8, Led10 and Led11.
		/// </summary>
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem2;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem1;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem3;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem4;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem5;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem6;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem7;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem8;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem9;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem10;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem11;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem12;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem13;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem14;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem15;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem41;
		private ZALVAREX.Win.LEDComponent.LedStyleItem LedStyleItem16;
		private ZALVAREX.Win.LEDComponent.LedItem LedItem42;
		private ZALVAREX.Win.LEDComponent.Led Led34;
		private ZALVAREX.Win.LEDComponent.Led Led35;
		private ZALVAREX.Win.LEDComponent.Led Led36;
		private ZALVAREX.Win.LEDComponent.Led Led37;
		private System.Windows.Forms.Label Label8;
		private System.Windows.Forms.Label Label9;
		private System.Windows.Forms.Label Label10;
		private ZALVAREX.Win.LEDComponent.Led Led31;
		private ZALVAREX.Win.LEDComponent.Led Led32;
		private ZALVAREX.Win.LEDComponent.Led Led33;
		private System.Windows.Forms.Label Label5;
		private System.Windows.Forms.Label Label6;
		private System.Windows.Forms.Label Label7;
		private System.Windows.Forms.Label Label4;
		private System.Windows.Forms.Label Label3;
		private System.Windows.Forms.Label Label2;
		private ZALVAREX.Win.LEDComponent.Led Led30;
		private ZALVAREX.Win.LEDComponent.Led Led29;
		private ZALVAREX.Win.LEDComponent.Led Led28;
		private ZALVAREX.Win.LEDComponent.Led Led27;
		private ZALVAREX.Win.LEDComponent.Led Led26;
		private ZALVAREX.Win.LEDComponent.Led Led25;
		private ZALVAREX.Win.LEDComponent.Led Led24;
		private ZALVAREX.Win.LEDComponent.Led Led23;
		private ZALVAREX.Win.LEDComponent.Led Led22;
		private ZALVAREX.Win.LEDComponent.Led Led21;
		private ZALVAREX.Win.LEDComponent.Led Led20;
		private ZALVAREX.Win.LEDComponent.Led Led19;
		private ZALVAREX.Win.LEDComponent.Led Led18;
		private ZALVAREX.Win.LEDComponent.Led Led17;
		private ZALVAREX.Win.LEDComponent.Led Led16;
		private ZALVAREX.Win.LEDComponent.Led Led15;
		private ZALVAREX.Win.LEDComponent.Led Led14;
		private ZALVAREX.Win.LEDComponent.Led Led13;
		private System.Windows.Forms.Label lblBinary;
		private System.Windows.Forms.Label Label1;
		private ZALVAREX.Win.LEDComponent.Led Led12;
		private ZALVAREX.Win.LEDComponent.Led Led11;
		private ZALVAREX.Win.LEDComponent.Led Led10;
		private ZALVAREX.Win.LEDComponent.Led Led9;
		private ZALVAREX.Win.LEDComponent.Led Led8;
		private ZALVAREX.Win.LEDComponent.Led Led7;
		private ZALVAREX.Win.LEDComponent.Led Led6;
		private ZALVAREX.Win.LEDComponent.Led Led5;
		private ZALVAREX.Win.LEDComponent.Led Led4;
		private ZALVAREX.Win.LEDComponent.Led Led3;
		private ZALVAREX.Win.LEDComponent.Led Led2;
		private ZALVAREX.Win.LEDComponent.Led Led1;
		private System.Windows.Forms.CheckBox chkGlassEffect;

		#endregion

		#region Code

		/// <summary>
		/// Next(4) returns 0 to 3, so Led1 lands in 24–27 and Led7 in 6–9. Next(2) gives 0 or 1 for
		/// the small strips, and Next(6) gives 0–5 for Led9.
		/// </summary>
		private void Timer1_Tick(object sender, System.EventArgs e)
		{
			Random rn = new Random();
			Led1.Value = (24 + rn.Next(4));
			Led2.Value = (32 + rn.Next(4));
			Led3.Value = (8 + rn.Next(4));
			Led4.Value = (16 + rn.Next(4));
			Led5.Value = (18 + rn.Next(4));
			Led6.Value = (35 + rn.Next(4));
			Led7.Value = (6 + rn.Next(4));
			Led8.Value = (12 + rn.Next(4));
			Led13.Value = rn.Next(2);
			Led14.Value = rn.Next(2);
			Led15.Value = rn.Next(2);
			Led16.Value = rn.Next(2);
			Led17.Value = rn.Next(2);
			Led18.Value = rn.Next(2);
			Led19.Value = rn.Next(2);
			Led20.Value = rn.Next(2);
			Led21.Value = rn.Next(2);
			Led22.Value = rn.Next(2);
			Led23.Value = rn.Next(2);
			Led24.Value = rn.Next(2);
			Led10.Value = (5 + rn.Next(4));
			Led11.Value = (30 + rn.Next(4));
			Led25.Value = rn.Next(2);
			Led26.Value = rn.Next(2);
			Led27.Value = rn.Next(2);
			Led28.Value = rn.Next(2);
			Led29.Value = rn.Next(2);
			Led30.Value = rn.Next(2);
			Led9.Value = rn.Next(6);

			// Led9 no longer auto-redraws after Form1_Load, so it is repainted here, after its
			// Value is set.
			Led9.cstRedrawDynamic();
		}

		/// <summary>
		/// Shows Led12's raw Value as decimal text. The designer sets Value to 3, which matches
		/// lblBinary's initial text "3".
		/// </summary>
		private void Led12_cstValueChanged()
		{
			lblBinary.Text = Led12.Value.ToString();
		}

		/// <summary>
		/// The checkbox starts checked and Led9 starts with Glass, so the two agree before the
		/// first toggle.
		/// </summary>
		private void chkGlassEffect_CheckedChanged(object sender, System.EventArgs e)
		{
			if (chkGlassEffect.Checked)
			{
				Led9.Effect = LedEffect.Glass;
			}
			else
			{
				Led9.Effect = LedEffect.Default;
			}

			// Needed for the same reason as in Timer1_Tick.
			Led9.cstRedrawDynamic();
		}

		private void Form1_Load(object sender, System.EventArgs e)
		{
			// Runs after InitializeComponent has applied Led9's designer values.
			Led9.AutoRedraw = false;
		}

		private void Form1_FormClosing(object sender, System.Windows.Forms.FormClosingEventArgs e)
		{
			// Stops ticks from writing LED values while the form and its controls are being torn
			// down.
			Timer1.Enabled = false;
		}

		#endregion

		protected override void Dispose(bool disposing)
		{
			// The double negation means disposing is true. The container holds Timer1 and every
			// LedItem, LedStyleItem and CaptionItem built with it, while child controls are left
			// to base.Dispose.
			if (!(!disposing))
			{
				if (!(components == null))
				{
					components.Dispose();
				}
			}

			base.Dispose(disposing);
		}

		private System.ComponentModel.IContainer components = null;

		/// <summary>
		/// Creates the container-owned components first, then the controls. It then sets
		/// properties, fills Leds and LedStyles with AddRange, and wires the Tick, cstValueChanged,
		/// CheckedChanged, FormClosing and Load handlers. The pictures for
		/// LedStyleItem4–LedStyleItem16 are read from the form's resources.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
			this.Timer1 = new System.Windows.Forms.Timer(this.components);
			this.LedItem1 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem2 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedStyleItem14 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem13 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem12 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem11 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedItem41 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedStyleItem15 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedItem42 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedStyleItem16 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem10 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem9 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem8 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem7 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem4 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedStyleItem6 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedItem3 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem4 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedStyleItem5 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedItem5 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem6 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem7 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem8 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem9 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem10 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem11 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem12 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem13 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem14 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem15 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem16 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem17 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem18 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem19 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem20 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem21 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem22 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem23 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem24 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem25 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem26 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem27 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem28 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem29 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem30 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem31 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem32 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedStyleItem3 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.LedItem33 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem34 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem35 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem36 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem37 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem38 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem39 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedItem40 = new ZALVAREX.Win.LEDComponent.LedItem(this.components);
			this.LedStyleItem1 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.CaptionItem1 = new ZALVAREX.Win.LEDComponent.CaptionItem(this.components);
			this.LedStyleItem2 = new ZALVAREX.Win.LEDComponent.LedStyleItem(this.components);
			this.Led34 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led35 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led36 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led37 = new ZALVAREX.Win.LEDComponent.Led();
			this.Label8 = new System.Windows.Forms.Label();
			this.Label9 = new System.Windows.Forms.Label();
			this.Label10 = new System.Windows.Forms.Label();
			this.Led31 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led32 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led33 = new ZALVAREX.Win.LEDComponent.Led();
			this.Label5 = new System.Windows.Forms.Label();
			this.Label6 = new System.Windows.Forms.Label();
			this.Label7 = new System.Windows.Forms.Label();
			this.Label4 = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.Led30 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led29 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led28 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led27 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led26 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led25 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led24 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led23 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led22 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led21 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led20 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led19 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led18 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led17 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led16 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led15 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led14 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led13 = new ZALVAREX.Win.LEDComponent.Led();
			this.lblBinary = new System.Windows.Forms.Label();
			this.Label1 = new System.Windows.Forms.Label();
			this.Led12 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led11 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led10 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led9 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led8 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led7 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led6 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led5 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led4 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led3 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led2 = new ZALVAREX.Win.LEDComponent.Led();
			this.Led1 = new ZALVAREX.Win.LEDComponent.Led();
			this.chkGlassEffect = new System.Windows.Forms.CheckBox();
			this.SuspendLayout();
			//
			//Timer1
			//
			this.Timer1.Enabled = true;
			this.Timer1.Interval = 500;
			this.Timer1.Tick += new System.EventHandler(this.Timer1_Tick);
			//
			//LedStyleItem14
			//
			this.LedStyleItem14.Library = 15;
			this.LedStyleItem14.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem14.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem14.OffPicture")));
			this.LedStyleItem14.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem14.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem14.OnPicture")));
			this.LedStyleItem14.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem13
			//
			this.LedStyleItem13.Library = 14;
			this.LedStyleItem13.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem13.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem13.OffPicture")));
			this.LedStyleItem13.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem13.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem13.OnPicture")));
			this.LedStyleItem13.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem12
			//
			this.LedStyleItem12.Library = 13;
			this.LedStyleItem12.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem12.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem12.OffPicture")));
			this.LedStyleItem12.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem12.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem12.OnPicture")));
			this.LedStyleItem12.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem11
			//
			this.LedStyleItem11.Library = 12;
			this.LedStyleItem11.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem11.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem11.OffPicture")));
			this.LedStyleItem11.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem11.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem11.OnPicture")));
			this.LedStyleItem11.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem15
			//
			this.LedStyleItem15.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem15.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem15.OffPicture")));
			this.LedStyleItem15.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem15.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem15.OnPicture")));
			this.LedStyleItem15.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem16
			//
			this.LedStyleItem16.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem16.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem16.OffPicture")));
			this.LedStyleItem16.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem16.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem16.OnPicture")));
			this.LedStyleItem16.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem10
			//
			this.LedStyleItem10.Library = 4;
			this.LedStyleItem10.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem10.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem10.OffPicture")));
			this.LedStyleItem10.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem10.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem10.OnPicture")));
			this.LedStyleItem10.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem9
			//
			this.LedStyleItem9.Library = 3;
			this.LedStyleItem9.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem9.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem9.OffPicture")));
			this.LedStyleItem9.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem9.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem9.OnPicture")));
			this.LedStyleItem9.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem8
			//
			this.LedStyleItem8.Library = 2;
			this.LedStyleItem8.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem8.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem8.OffPicture")));
			this.LedStyleItem8.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem8.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem8.OnPicture")));
			this.LedStyleItem8.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem7
			//
			this.LedStyleItem7.Library = 1;
			this.LedStyleItem7.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem7.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem7.OffPicture")));
			this.LedStyleItem7.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem7.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem7.OnPicture")));
			this.LedStyleItem7.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem4
			//
			this.LedStyleItem4.Library = 5;
			this.LedStyleItem4.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem4.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem4.OffPicture")));
			this.LedStyleItem4.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem4.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem4.OnPicture")));
			this.LedStyleItem4.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem6
			//
			this.LedStyleItem6.Library = 7;
			this.LedStyleItem6.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem6.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem6.OffPicture")));
			this.LedStyleItem6.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem6.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem6.OnPicture")));
			this.LedStyleItem6.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem5
			//
			this.LedStyleItem5.Library = 6;
			this.LedStyleItem5.OffColor = System.Drawing.Color.Black;
			this.LedStyleItem5.OffPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem5.OffPicture")));
			this.LedStyleItem5.OnColor = System.Drawing.Color.Red;
			this.LedStyleItem5.OnPicture = ((System.Drawing.Image)(resources.GetObject("LedStyleItem5.OnPicture")));
			this.LedStyleItem5.PictureTransColor = System.Drawing.Color.Blue;
			//
			//LedStyleItem3
			//
			this.LedStyleItem3.OffColor = System.Drawing.Color.FromArgb(64, 0, 0);
			this.LedStyleItem3.OnColor = System.Drawing.Color.Yellow;
			this.LedStyleItem3.PictureTransColor = System.Drawing.Color.Blue;
			this.LedStyleItem3.Shape = LedStyleItem.shapeStyle.RoundedSquare;
			//
			//LedStyleItem1
			//
			this.LedStyleItem1.OffColor = System.Drawing.Color.FromArgb(128, 64, 0);
			this.LedStyleItem1.OnColor = System.Drawing.Color.Lime;
			this.LedStyleItem1.PictureTransColor = System.Drawing.Color.Blue;
			//
			//CaptionItem1
			//
			this.CaptionItem1.AlignMode = CaptionItem.enumCaptionAlign.Center;
			this.CaptionItem1.BackFillEndColor = System.Drawing.Color.FromArgb(0, 128, 128, 128);
			this.CaptionItem1.BackFillStartColor = System.Drawing.Color.FromArgb(0, 211, 211, 211);
			this.CaptionItem1.BorderColor = System.Drawing.Color.Black;
			this.CaptionItem1.BorderWidth = 0;
			this.CaptionItem1.Color = System.Drawing.Color.FromArgb(255, 255, 255);
			this.CaptionItem1.Font = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.CaptionItem1.Text = "Loading...";
			this.CaptionItem1.X = 67;
			this.CaptionItem1.Y = 6;
			//
			//LedStyleItem2
			//
			this.LedStyleItem2.OffColor = System.Drawing.Color.FromArgb(64, 0, 0);
			this.LedStyleItem2.OnColor = System.Drawing.Color.Yellow;
			this.LedStyleItem2.PictureTransColor = System.Drawing.Color.Blue;
			this.LedStyleItem2.Shape = LedStyleItem.shapeStyle.Hexagon;
			//
			//Led34
			//
			this.Led34.BackFillEndColor = System.Drawing.Color.Black;
			this.Led34.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led34.BackGradientMode = Led.BackGradientEnum.None;
			this.Led34.BorderColor = System.Drawing.SystemColors.Control;
			this.Led34.BorderLight = System.Drawing.Color.White;
			this.Led34.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led34.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led34.InLineWidth = 0;
			this.Led34.LedHeight = 24;
			this.Led34.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led34.LedSeparation = 8;
			this.Led34.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem14 });
			this.Led34.LedWidth = 22;
			this.Led34.Location = new System.Drawing.Point(510, 287);
			this.Led34.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led34.Name = "Led34";
			this.Led34.OutLineWidth = 0;
			this.Led34.PosX = 2;
			this.Led34.PosY = 2;
			this.Led34.Size = new System.Drawing.Size(56, 28);
			this.Led34.TabIndex = 130;
			this.Led34.Value = 2;
			this.Led34.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led35
			//
			this.Led35.BackFillEndColor = System.Drawing.Color.Black;
			this.Led35.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led35.BackGradientMode = Led.BackGradientEnum.None;
			this.Led35.BorderColor = System.Drawing.SystemColors.Control;
			this.Led35.BorderLight = System.Drawing.Color.White;
			this.Led35.BorderMode = Led.BorderModeEnum.Flat;
			this.Led35.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led35.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led35.InLineWidth = 0;
			this.Led35.LedHeight = 24;
			this.Led35.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led35.LedSeparation = 8;
			this.Led35.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem13 });
			this.Led35.LedWidth = 22;
			this.Led35.Location = new System.Drawing.Point(450, 287);
			this.Led35.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led35.Name = "Led35";
			this.Led35.OutLineWidth = 0;
			this.Led35.PosX = 2;
			this.Led35.PosY = 2;
			this.Led35.Size = new System.Drawing.Size(56, 28);
			this.Led35.TabIndex = 129;
			this.Led35.Value = 2;
			this.Led35.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led36
			//
			this.Led36.BackFillEndColor = System.Drawing.Color.Black;
			this.Led36.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led36.BackGradientMode = Led.BackGradientEnum.None;
			this.Led36.BorderColor = System.Drawing.SystemColors.Control;
			this.Led36.BorderLight = System.Drawing.Color.White;
			this.Led36.BorderMode = Led.BorderModeEnum.Flat;
			this.Led36.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led36.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led36.InLineWidth = 0;
			this.Led36.LedHeight = 24;
			this.Led36.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led36.LedSeparation = 8;
			this.Led36.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem12 });
			this.Led36.LedWidth = 22;
			this.Led36.Location = new System.Drawing.Point(390, 287);
			this.Led36.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led36.Name = "Led36";
			this.Led36.OutLineWidth = 0;
			this.Led36.PosX = 2;
			this.Led36.PosY = 2;
			this.Led36.Size = new System.Drawing.Size(56, 28);
			this.Led36.TabIndex = 128;
			this.Led36.Value = 2;
			this.Led36.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led37
			//
			this.Led37.BackFillEndColor = System.Drawing.Color.Black;
			this.Led37.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led37.BackGradientMode = Led.BackGradientEnum.None;
			this.Led37.BorderColor = System.Drawing.SystemColors.Control;
			this.Led37.BorderLight = System.Drawing.Color.White;
			this.Led37.BorderMode = Led.BorderModeEnum.Flat;
			this.Led37.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led37.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led37.InLineWidth = 0;
			this.Led37.LedHeight = 24;
			this.Led37.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led37.LedSeparation = 8;
			this.Led37.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem11 });
			this.Led37.LedWidth = 22;
			this.Led37.Location = new System.Drawing.Point(330, 287);
			this.Led37.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led37.Name = "Led37";
			this.Led37.OutLineWidth = 0;
			this.Led37.PosX = 2;
			this.Led37.PosY = 2;
			this.Led37.Size = new System.Drawing.Size(56, 28);
			this.Led37.TabIndex = 127;
			this.Led37.Value = 2;
			this.Led37.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Label8
			//
			this.Label8.AutoSize = true;
			this.Label8.Location = new System.Drawing.Point(273, 441);
			this.Label8.Name = "Label8";
			this.Label8.Size = new System.Drawing.Size(53, 15);
			this.Label8.TabIndex = 126;
			this.Label8.Text = "Warning";
			//
			//Label9
			//
			this.Label9.AutoSize = true;
			this.Label9.Location = new System.Drawing.Point(273, 420);
			this.Label9.Name = "Label9";
			this.Label9.Size = new System.Drawing.Size(30, 15);
			this.Label9.TabIndex = 125;
			this.Label9.Text = "Low";
			//
			//Label10
			//
			this.Label10.AutoSize = true;
			this.Label10.Location = new System.Drawing.Point(273, 399);
			this.Label10.Name = "Label10";
			this.Label10.Size = new System.Drawing.Size(33, 15);
			this.Label10.TabIndex = 124;
			this.Label10.Text = "High";
			//
			//Led31
			//
			this.Led31.BackFillEndColor = System.Drawing.Color.Black;
			this.Led31.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led31.BackGradientMode = Led.BackGradientEnum.None;
			this.Led31.BorderColor = System.Drawing.SystemColors.Control;
			this.Led31.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led31.BorderLight = System.Drawing.Color.White;
			this.Led31.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led31.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led31.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led31.InLineWidth = 0;
			this.Led31.LedHeight = 12;
			this.Led31.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem41 });
			this.Led31.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem15 });
			this.Led31.LedWidth = 12;
			this.Led31.Location = new System.Drawing.Point(253, 441);
			this.Led31.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led31.Name = "Led31";
			this.Led31.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led31.OutLineWidth = 1;
			this.Led31.PosX = 0;
			this.Led31.PosY = 0;
			this.Led31.Size = new System.Drawing.Size(14, 14);
			this.Led31.TabIndex = 123;
			this.Led31.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led32
			//
			this.Led32.BackFillEndColor = System.Drawing.Color.Black;
			this.Led32.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led32.BackGradientMode = Led.BackGradientEnum.None;
			this.Led32.BorderColor = System.Drawing.SystemColors.Control;
			this.Led32.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led32.BorderLight = System.Drawing.Color.White;
			this.Led32.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led32.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led32.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led32.InLineWidth = 0;
			this.Led32.LedHeight = 12;
			this.Led32.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem41 });
			this.Led32.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem15 });
			this.Led32.LedWidth = 12;
			this.Led32.Location = new System.Drawing.Point(253, 420);
			this.Led32.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led32.Name = "Led32";
			this.Led32.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led32.OutLineWidth = 1;
			this.Led32.PosX = 0;
			this.Led32.PosY = 0;
			this.Led32.Size = new System.Drawing.Size(14, 14);
			this.Led32.TabIndex = 122;
			this.Led32.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led33
			//
			this.Led33.BackFillEndColor = System.Drawing.Color.Black;
			this.Led33.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led33.BackGradientMode = Led.BackGradientEnum.None;
			this.Led33.BorderColor = System.Drawing.SystemColors.Control;
			this.Led33.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led33.BorderLight = System.Drawing.Color.White;
			this.Led33.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led33.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led33.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led33.InLineWidth = 0;
			this.Led33.LedHeight = 12;
			this.Led33.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem41 });
			this.Led33.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem15 });
			this.Led33.LedWidth = 12;
			this.Led33.Location = new System.Drawing.Point(253, 399);
			this.Led33.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led33.Name = "Led33";
			this.Led33.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led33.OutLineWidth = 1;
			this.Led33.PosX = 0;
			this.Led33.PosY = 0;
			this.Led33.Size = new System.Drawing.Size(14, 14);
			this.Led33.TabIndex = 121;
			this.Led33.Value = 1;
			this.Led33.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Label5
			//
			this.Label5.AutoSize = true;
			this.Label5.Location = new System.Drawing.Point(179, 441);
			this.Label5.Name = "Label5";
			this.Label5.Size = new System.Drawing.Size(53, 15);
			this.Label5.TabIndex = 120;
			this.Label5.Text = "Warning";
			//
			//Label6
			//
			this.Label6.AutoSize = true;
			this.Label6.Location = new System.Drawing.Point(179, 420);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(30, 15);
			this.Label6.TabIndex = 119;
			this.Label6.Text = "Low";
			//
			//Label7
			//
			this.Label7.AutoSize = true;
			this.Label7.Location = new System.Drawing.Point(179, 399);
			this.Label7.Name = "Label7";
			this.Label7.Size = new System.Drawing.Size(33, 15);
			this.Label7.TabIndex = 118;
			this.Label7.Text = "High";
			//
			//Label4
			//
			this.Label4.AutoSize = true;
			this.Label4.Location = new System.Drawing.Point(83, 441);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(53, 15);
			this.Label4.TabIndex = 117;
			this.Label4.Text = "Warning";
			//
			//Label3
			//
			this.Label3.AutoSize = true;
			this.Label3.Location = new System.Drawing.Point(83, 420);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(30, 15);
			this.Label3.TabIndex = 116;
			this.Label3.Text = "Low";
			//
			//Label2
			//
			this.Label2.AutoSize = true;
			this.Label2.Location = new System.Drawing.Point(83, 399);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(33, 15);
			this.Label2.TabIndex = 115;
			this.Label2.Text = "High";
			//
			//Led30
			//
			this.Led30.BackFillEndColor = System.Drawing.Color.Black;
			this.Led30.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led30.BackGradientMode = Led.BackGradientEnum.None;
			this.Led30.BorderColor = System.Drawing.SystemColors.Control;
			this.Led30.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led30.BorderLight = System.Drawing.Color.White;
			this.Led30.BorderMode = Led.BorderModeEnum.Flat;
			this.Led30.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led30.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led30.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led30.InLineWidth = 0;
			this.Led30.LedHeight = 15;
			this.Led30.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem42 });
			this.Led30.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem16 });
			this.Led30.LedWidth = 15;
			this.Led30.Location = new System.Drawing.Point(157, 441);
			this.Led30.Name = "Led30";
			this.Led30.OutLineWidth = 0;
			this.Led30.PosX = 0;
			this.Led30.PosY = 0;
			this.Led30.Size = new System.Drawing.Size(15, 15);
			this.Led30.TabIndex = 114;
			this.Led30.Value = 1;
			this.Led30.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led29
			//
			this.Led29.BackFillEndColor = System.Drawing.Color.Black;
			this.Led29.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led29.BorderColor = System.Drawing.SystemColors.Control;
			this.Led29.BorderLight = System.Drawing.Color.White;
			this.Led29.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led29.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led29.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led29.InLineWidth = 0;
			this.Led29.LedHeight = 15;
			this.Led29.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem42 });
			this.Led29.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem16 });
			this.Led29.LedWidth = 15;
			this.Led29.Location = new System.Drawing.Point(157, 420);
			this.Led29.Name = "Led29";
			this.Led29.OutLineWidth = 0;
			this.Led29.PosX = 0;
			this.Led29.PosY = 0;
			this.Led29.Size = new System.Drawing.Size(15, 15);
			this.Led29.TabIndex = 113;
			this.Led29.Value = 1;
			this.Led29.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led28
			//
			this.Led28.BackFillEndColor = System.Drawing.Color.Black;
			this.Led28.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led28.BackGradientMode = Led.BackGradientEnum.None;
			this.Led28.BorderColor = System.Drawing.SystemColors.Control;
			this.Led28.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led28.BorderLight = System.Drawing.Color.White;
			this.Led28.BorderMode = Led.BorderModeEnum.Flat;
			this.Led28.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led28.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led28.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led28.InLineWidth = 0;
			this.Led28.LedHeight = 15;
			this.Led28.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem42 });
			this.Led28.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem16 });
			this.Led28.LedWidth = 15;
			this.Led28.Location = new System.Drawing.Point(157, 399);
			this.Led28.Name = "Led28";
			this.Led28.OutLineWidth = 0;
			this.Led28.PosX = 0;
			this.Led28.PosY = 0;
			this.Led28.Size = new System.Drawing.Size(15, 15);
			this.Led28.TabIndex = 112;
			this.Led28.Value = 1;
			this.Led28.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led27
			//
			this.Led27.BackFillEndColor = System.Drawing.Color.Black;
			this.Led27.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led27.BackGradientMode = Led.BackGradientEnum.None;
			this.Led27.BorderColor = System.Drawing.SystemColors.Control;
			this.Led27.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led27.BorderLight = System.Drawing.Color.White;
			this.Led27.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led27.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led27.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led27.InLineWidth = 0;
			this.Led27.LedHeight = 12;
			this.Led27.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem41 });
			this.Led27.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem15 });
			this.Led27.LedWidth = 12;
			this.Led27.Location = new System.Drawing.Point(63, 441);
			this.Led27.Name = "Led27";
			this.Led27.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led27.OutLineWidth = 1;
			this.Led27.PosX = 0;
			this.Led27.PosY = 0;
			this.Led27.Size = new System.Drawing.Size(14, 14);
			this.Led27.TabIndex = 111;
			this.Led27.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led26
			//
			this.Led26.BackFillEndColor = System.Drawing.Color.Black;
			this.Led26.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led26.BackGradientMode = Led.BackGradientEnum.None;
			this.Led26.BorderColor = System.Drawing.SystemColors.Control;
			this.Led26.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led26.BorderLight = System.Drawing.Color.White;
			this.Led26.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led26.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led26.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led26.InLineWidth = 0;
			this.Led26.LedHeight = 12;
			this.Led26.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem41 });
			this.Led26.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem15 });
			this.Led26.LedWidth = 12;
			this.Led26.Location = new System.Drawing.Point(63, 420);
			this.Led26.Name = "Led26";
			this.Led26.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led26.OutLineWidth = 1;
			this.Led26.PosX = 0;
			this.Led26.PosY = 0;
			this.Led26.Size = new System.Drawing.Size(14, 14);
			this.Led26.TabIndex = 110;
			this.Led26.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led25
			//
			this.Led25.BackFillEndColor = System.Drawing.Color.Black;
			this.Led25.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led25.BackGradientMode = Led.BackGradientEnum.None;
			this.Led25.BorderColor = System.Drawing.SystemColors.Control;
			this.Led25.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led25.BorderLight = System.Drawing.Color.White;
			this.Led25.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led25.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led25.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led25.InLineWidth = 0;
			this.Led25.LedHeight = 12;
			this.Led25.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem41 });
			this.Led25.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem15 });
			this.Led25.LedWidth = 12;
			this.Led25.Location = new System.Drawing.Point(63, 399);
			this.Led25.Name = "Led25";
			this.Led25.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led25.OutLineWidth = 1;
			this.Led25.PosX = 0;
			this.Led25.PosY = 0;
			this.Led25.Size = new System.Drawing.Size(14, 14);
			this.Led25.TabIndex = 109;
			this.Led25.Value = 1;
			this.Led25.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led24
			//
			this.Led24.BackFillEndColor = System.Drawing.Color.Black;
			this.Led24.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led24.BackGradientMode = Led.BackGradientEnum.None;
			this.Led24.BorderColor = System.Drawing.SystemColors.Control;
			this.Led24.BorderLight = System.Drawing.Color.White;
			this.Led24.BorderMode = Led.BorderModeEnum.Flat;
			this.Led24.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led24.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led24.InLineWidth = 0;
			this.Led24.LedHeight = 24;
			this.Led24.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led24.LedSeparation = 8;
			this.Led24.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem14 });
			this.Led24.LedWidth = 22;
			this.Led24.Location = new System.Drawing.Point(510, 251);
			this.Led24.Name = "Led24";
			this.Led24.OutLineWidth = 0;
			this.Led24.PosX = 2;
			this.Led24.PosY = 2;
			this.Led24.Size = new System.Drawing.Size(56, 28);
			this.Led24.TabIndex = 108;
			this.Led24.Value = 2;
			this.Led24.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led23
			//
			this.Led23.BackFillEndColor = System.Drawing.Color.Black;
			this.Led23.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led23.BackGradientMode = Led.BackGradientEnum.None;
			this.Led23.BorderColor = System.Drawing.SystemColors.Control;
			this.Led23.BorderLight = System.Drawing.Color.White;
			this.Led23.BorderMode = Led.BorderModeEnum.Flat;
			this.Led23.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led23.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led23.InLineWidth = 0;
			this.Led23.LedHeight = 24;
			this.Led23.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led23.LedSeparation = 8;
			this.Led23.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem13 });
			this.Led23.LedWidth = 22;
			this.Led23.Location = new System.Drawing.Point(450, 251);
			this.Led23.Name = "Led23";
			this.Led23.OutLineWidth = 0;
			this.Led23.PosX = 2;
			this.Led23.PosY = 2;
			this.Led23.Size = new System.Drawing.Size(56, 28);
			this.Led23.TabIndex = 107;
			this.Led23.Value = 2;
			this.Led23.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led22
			//
			this.Led22.BackFillEndColor = System.Drawing.Color.Black;
			this.Led22.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led22.BackGradientMode = Led.BackGradientEnum.None;
			this.Led22.BorderColor = System.Drawing.SystemColors.Control;
			this.Led22.BorderLight = System.Drawing.Color.White;
			this.Led22.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led22.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led22.InLineWidth = 0;
			this.Led22.LedHeight = 24;
			this.Led22.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led22.LedSeparation = 8;
			this.Led22.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem12 });
			this.Led22.LedWidth = 22;
			this.Led22.Location = new System.Drawing.Point(390, 251);
			this.Led22.Name = "Led22";
			this.Led22.OutLineWidth = 0;
			this.Led22.PosX = 2;
			this.Led22.PosY = 2;
			this.Led22.Size = new System.Drawing.Size(56, 28);
			this.Led22.TabIndex = 106;
			this.Led22.Value = 2;
			this.Led22.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led21
			//
			this.Led21.BackFillEndColor = System.Drawing.Color.Black;
			this.Led21.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led21.BackGradientMode = Led.BackGradientEnum.None;
			this.Led21.BorderColor = System.Drawing.SystemColors.Control;
			this.Led21.BorderLight = System.Drawing.Color.White;
			this.Led21.BorderMode = Led.BorderModeEnum.Flat;
			this.Led21.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led21.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led21.InLineWidth = 0;
			this.Led21.LedHeight = 24;
			this.Led21.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led21.LedSeparation = 8;
			this.Led21.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem11 });
			this.Led21.LedWidth = 22;
			this.Led21.Location = new System.Drawing.Point(330, 251);
			this.Led21.Name = "Led21";
			this.Led21.OutLineWidth = 0;
			this.Led21.PosX = 2;
			this.Led21.PosY = 2;
			this.Led21.Size = new System.Drawing.Size(56, 28);
			this.Led21.TabIndex = 105;
			this.Led21.Value = 2;
			this.Led21.ValueMode = Led.ValueModeEnum.InBinary;
			//
			//Led20
			//
			this.Led20.BackFillEndColor = System.Drawing.Color.Black;
			this.Led20.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led20.BackGradientMode = Led.BackGradientEnum.None;
			this.Led20.BorderColor = System.Drawing.SystemColors.Control;
			this.Led20.BorderLight = System.Drawing.Color.White;
			this.Led20.BorderMode = Led.BorderModeEnum.Flat;
			this.Led20.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led20.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led20.InLineWidth = 0;
			this.Led20.LedHeight = 24;
			this.Led20.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led20.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem10 });
			this.Led20.Location = new System.Drawing.Point(510, 127);
			this.Led20.Name = "Led20";
			this.Led20.OutLineWidth = 0;
			this.Led20.PosY = 0;
			this.Led20.Size = new System.Drawing.Size(56, 26);
			this.Led20.TabIndex = 104;
			this.Led20.Value = 2;
			//
			//Led19
			//
			this.Led19.BackFillEndColor = System.Drawing.Color.Black;
			this.Led19.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led19.BackGradientMode = Led.BackGradientEnum.None;
			this.Led19.BorderColor = System.Drawing.SystemColors.Control;
			this.Led19.BorderLight = System.Drawing.Color.White;
			this.Led19.BorderMode = Led.BorderModeEnum.Flat;
			this.Led19.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led19.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led19.InLineWidth = 0;
			this.Led19.LedHeight = 24;
			this.Led19.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led19.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem9 });
			this.Led19.Location = new System.Drawing.Point(450, 127);
			this.Led19.Name = "Led19";
			this.Led19.OutLineWidth = 0;
			this.Led19.PosY = 0;
			this.Led19.Size = new System.Drawing.Size(56, 26);
			this.Led19.TabIndex = 103;
			this.Led19.Value = 2;
			//
			//Led18
			//
			this.Led18.BackFillEndColor = System.Drawing.Color.Black;
			this.Led18.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led18.BackGradientMode = Led.BackGradientEnum.None;
			this.Led18.BorderColor = System.Drawing.SystemColors.Control;
			this.Led18.BorderLight = System.Drawing.Color.White;
			this.Led18.BorderMode = Led.BorderModeEnum.Flat;
			this.Led18.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led18.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led18.InLineWidth = 0;
			this.Led18.LedHeight = 24;
			this.Led18.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led18.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem8 });
			this.Led18.Location = new System.Drawing.Point(390, 127);
			this.Led18.Name = "Led18";
			this.Led18.OutLineWidth = 0;
			this.Led18.PosY = 0;
			this.Led18.Size = new System.Drawing.Size(56, 26);
			this.Led18.TabIndex = 102;
			this.Led18.Value = 2;
			//
			//Led17
			//
			this.Led17.BackFillEndColor = System.Drawing.Color.Black;
			this.Led17.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led17.BackGradientMode = Led.BackGradientEnum.None;
			this.Led17.BorderColor = System.Drawing.SystemColors.Control;
			this.Led17.BorderLight = System.Drawing.Color.White;
			this.Led17.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led17.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led17.InLineWidth = 0;
			this.Led17.LedHeight = 24;
			this.Led17.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led17.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem7 });
			this.Led17.Location = new System.Drawing.Point(330, 127);
			this.Led17.Name = "Led17";
			this.Led17.OutLineWidth = 0;
			this.Led17.PosY = 0;
			this.Led17.Size = new System.Drawing.Size(56, 26);
			this.Led17.TabIndex = 101;
			this.Led17.Value = 2;
			//
			//Led16
			//
			this.Led16.BackFillEndColor = System.Drawing.Color.Black;
			this.Led16.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led16.BackGradientMode = Led.BackGradientEnum.None;
			this.Led16.BorderColor = System.Drawing.SystemColors.Control;
			this.Led16.BorderLight = System.Drawing.Color.White;
			this.Led16.BorderMode = Led.BorderModeEnum.Flat;
			this.Led16.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led16.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led16.InLineWidth = 0;
			this.Led16.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led16.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem4 });
			this.Led16.Location = new System.Drawing.Point(510, 88);
			this.Led16.Name = "Led16";
			this.Led16.OutLineWidth = 0;
			this.Led16.PosX = 3;
			this.Led16.PosY = 3;
			this.Led16.Size = new System.Drawing.Size(56, 24);
			this.Led16.TabIndex = 100;
			this.Led16.Value = 2;
			//
			//Led15
			//
			this.Led15.BackFillEndColor = System.Drawing.Color.Black;
			this.Led15.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led15.BackGradientMode = Led.BackGradientEnum.None;
			this.Led15.BorderColor = System.Drawing.SystemColors.Control;
			this.Led15.BorderLight = System.Drawing.Color.White;
			this.Led15.BorderMode = Led.BorderModeEnum.Flat;
			this.Led15.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led15.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led15.InLineWidth = 0;
			this.Led15.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led15.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem6 });
			this.Led15.Location = new System.Drawing.Point(450, 88);
			this.Led15.Name = "Led15";
			this.Led15.OutLineWidth = 0;
			this.Led15.PosX = 3;
			this.Led15.PosY = 3;
			this.Led15.Size = new System.Drawing.Size(56, 24);
			this.Led15.TabIndex = 99;
			this.Led15.Value = 1;
			//
			//Led14
			//
			this.Led14.BackFillEndColor = System.Drawing.Color.Black;
			this.Led14.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led14.BackGradientMode = Led.BackGradientEnum.None;
			this.Led14.BorderColor = System.Drawing.SystemColors.Control;
			this.Led14.BorderLight = System.Drawing.Color.White;
			this.Led14.BorderMode = Led.BorderModeEnum.Flat;
			this.Led14.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led14.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led14.InLineWidth = 0;
			this.Led14.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem3, this.LedItem4 });
			this.Led14.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem5 });
			this.Led14.Location = new System.Drawing.Point(390, 88);
			this.Led14.Name = "Led14";
			this.Led14.OutLineWidth = 0;
			this.Led14.PosX = 3;
			this.Led14.PosY = 3;
			this.Led14.Size = new System.Drawing.Size(56, 24);
			this.Led14.TabIndex = 98;
			this.Led14.Value = 1;
			//
			//Led13
			//
			this.Led13.BackFillEndColor = System.Drawing.Color.Black;
			this.Led13.BackFillStartColor = System.Drawing.SystemColors.Control;
			this.Led13.BackGradientMode = Led.BackGradientEnum.None;
			this.Led13.BorderColor = System.Drawing.SystemColors.Control;
			this.Led13.BorderLight = System.Drawing.Color.White;
			this.Led13.BorderMode = Led.BorderModeEnum.Flat;
			this.Led13.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led13.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led13.InLineWidth = 0;
			this.Led13.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2 });
			this.Led13.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem4 });
			this.Led13.Location = new System.Drawing.Point(330, 88);
			this.Led13.Name = "Led13";
			this.Led13.OutLineWidth = 0;
			this.Led13.PosX = 3;
			this.Led13.PosY = 3;
			this.Led13.Size = new System.Drawing.Size(56, 24);
			this.Led13.TabIndex = 97;
			this.Led13.Value = 1;
			//
			//lblBinary
			//
			this.lblBinary.AutoSize = true;
			this.lblBinary.Location = new System.Drawing.Point(368, 530);
			this.lblBinary.Name = "lblBinary";
			this.lblBinary.Size = new System.Drawing.Size(14, 15);
			this.lblBinary.TabIndex = 96;
			this.lblBinary.Text = "3";
			//
			//Label1
			//
			this.Label1.Location = new System.Drawing.Point(59, 508);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(90, 16);
			this.Label1.TabIndex = 95;
			this.Label1.Text = "Binary Mode:";
			//
			//Led12
			//
			this.Led12.BackColor = System.Drawing.Color.Black;
			this.Led12.BackFillEndColor = System.Drawing.Color.Blue;
			this.Led12.BackFillStartColor = System.Drawing.Color.FromArgb(0, 128, 255);
			this.Led12.BackGradientMode = Led.BackGradientEnum.None;
			this.Led12.BorderColor = System.Drawing.Color.White;
			this.Led12.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led12.BorderLight = System.Drawing.Color.White;
			this.Led12.BorderShadow = System.Drawing.Color.Black;
			this.Led12.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led12.InLineWidth = 0;
			this.Led12.LedHeight = 7;
			this.Led12.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32 });
			this.Led12.LedSeparation = 2;
			this.Led12.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem3 });
			this.Led12.LedWidth = 7;
			this.Led12.Location = new System.Drawing.Point(62, 527);
			this.Led12.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led12.Name = "Led12";
			this.Led12.OutLineWidth = 3;
			this.Led12.PosX = 4;
			this.Led12.PosY = 4;
			this.Led12.Size = new System.Drawing.Size(302, 23);
			this.Led12.TabIndex = 94;
			this.Led12.Value = 3;
			this.Led12.ValueMode = Led.ValueModeEnum.InBinary;
			this.Led12.cstValueChanged += new ZALVAREX.Win.LEDComponent.Led.cstValueChangedEventHandler(this.Led12_cstValueChanged);
			//
			//Led11
			//
			this.Led11.BackColor = System.Drawing.Color.Black;
			this.Led11.BackFillEndColor = System.Drawing.Color.Black;
			this.Led11.BackFillStartColor = System.Drawing.Color.Black;
			this.Led11.BackGradientMode = Led.BackGradientEnum.None;
			this.Led11.BorderColor = System.Drawing.SystemColors.Control;
			this.Led11.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led11.BorderLight = System.Drawing.Color.White;
			this.Led11.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led11.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led11.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led11.InLineWidth = 0;
			this.Led11.LedHeight = 8;
			this.Led11.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led11.LedSeparation = 2;
			this.Led11.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led11.LedWidth = 3;
			this.Led11.Location = new System.Drawing.Point(390, 527);
			this.Led11.Name = "Led11";
			this.Led11.OutLineStyle = System.Drawing.Drawing2D.DashStyle.Dot;
			this.Led11.OutLineWidth = 1;
			this.Led11.PosX = 3;
			this.Led11.PosY = 5;
			this.Led11.Size = new System.Drawing.Size(208, 21);
			this.Led11.TabIndex = 93;
			this.Led11.Value = 20;
			//
			//Led10
			//
			this.Led10.BackColor = System.Drawing.Color.Black;
			this.Led10.BackFillEndColor = System.Drawing.Color.Black;
			this.Led10.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led10.BorderColor = System.Drawing.SystemColors.Control;
			this.Led10.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led10.BorderLight = System.Drawing.Color.White;
			this.Led10.BorderShadow = System.Drawing.Color.Gray;
			this.Led10.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led10.Direction = Led.LedDirectEnum.Positive;
			this.Led10.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led10.InLineStyle = Led.LedViewStyleEnum.Deposit;
			this.Led10.InLineWidth = 0;
			this.Led10.LedHeight = 7;
			this.Led10.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10 });
			this.Led10.LedSeparation = 2;
			this.Led10.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led10.LedWidth = 8;
			this.Led10.Location = new System.Drawing.Point(477, 385);
			this.Led10.Name = "Led10";
			this.Led10.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led10.OutLineWidth = 1;
			this.Led10.PosX = 5;
			this.Led10.PosY = 8;
			this.Led10.Size = new System.Drawing.Size(20, 102);
			this.Led10.TabIndex = 92;
			this.Led10.Value = 6;
			//
			//Led9
			//
			this.Led9.BackColor = System.Drawing.Color.Black;
			this.Led9.BackFillEndColor = System.Drawing.Color.Black;
			this.Led9.BackFillStartColor = System.Drawing.Color.FromArgb(0, 128, 255);
			this.Led9.BackGradientMode = Led.BackGradientEnum.None;
			this.Led9.BorderColor = System.Drawing.SystemColors.Control;
			this.Led9.BorderGradientMode = Led.BackGradientEnum.FromLeft;
			this.Led9.BorderLight = System.Drawing.Color.Silver;
			this.Led9.BorderShadow = System.Drawing.Color.Black;
			this.Led9.Captions.AddRange(new ZALVAREX.Win.LEDComponent.CaptionItem[] { this.CaptionItem1 });
			this.Led9.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Led9.Effect = LedEffect.Glass;
			this.Led9.InLineWidth = 3;
			this.Led9.LedHeight = 26;
			this.Led9.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10 });
			this.Led9.LedSeparation = 4;
			this.Led9.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem2 });
			this.Led9.LedWidth = 15;
			this.Led9.Location = new System.Drawing.Point(62, 251);
			this.Led9.MouseControl = Led.SwitchEnum.OnClickOn;
			this.Led9.Name = "Led9";
			this.Led9.OutLineWidth = 4;
			this.Led9.PosX = 2;
			this.Led9.PosY = 19;
			this.Led9.Size = new System.Drawing.Size(208, 64);
			this.Led9.TabIndex = 91;
			this.Led9.Value = 3;
			//
			//Led8
			//
			this.Led8.BackColor = System.Drawing.Color.Black;
			this.Led8.BackFillEndColor = System.Drawing.Color.Black;
			this.Led8.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led8.BorderColor = System.Drawing.SystemColors.Control;
			this.Led8.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led8.BorderLight = System.Drawing.Color.White;
			this.Led8.BorderMode = Led.BorderModeEnum.Flat;
			this.Led8.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led8.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led8.Direction = Led.LedDirectEnum.Positive;
			this.Led8.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led8.InLineWidth = 0;
			this.Led8.LedHeight = 1;
			this.Led8.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led8.LedSeparation = 2;
			this.Led8.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led8.LedWidth = 16;
			this.Led8.Location = new System.Drawing.Point(216, 55);
			this.Led8.Name = "Led8";
			this.Led8.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led8.OutLineWidth = 0;
			this.Led8.PosX = 3;
			this.Led8.PosY = 4;
			this.Led8.Size = new System.Drawing.Size(22, 126);
			this.Led8.TabIndex = 90;
			this.Led8.Value = 10;
			//
			//Led7
			//
			this.Led7.BackColor = System.Drawing.Color.Black;
			this.Led7.BackFillEndColor = System.Drawing.Color.Black;
			this.Led7.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led7.BorderColor = System.Drawing.SystemColors.Control;
			this.Led7.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led7.BorderLight = System.Drawing.Color.White;
			this.Led7.BorderMode = Led.BorderModeEnum.Flat;
			this.Led7.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led7.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led7.Direction = Led.LedDirectEnum.Positive;
			this.Led7.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led7.InLineWidth = 0;
			this.Led7.LedHeight = 1;
			this.Led7.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led7.LedSeparation = 2;
			this.Led7.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led7.LedWidth = 16;
			this.Led7.Location = new System.Drawing.Point(194, 55);
			this.Led7.Name = "Led7";
			this.Led7.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led7.OutLineWidth = 0;
			this.Led7.PosX = 3;
			this.Led7.PosY = 4;
			this.Led7.Size = new System.Drawing.Size(22, 126);
			this.Led7.TabIndex = 89;
			this.Led7.Value = 36;
			//
			//Led6
			//
			this.Led6.BackColor = System.Drawing.Color.Black;
			this.Led6.BackFillEndColor = System.Drawing.Color.Black;
			this.Led6.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led6.BorderColor = System.Drawing.SystemColors.Control;
			this.Led6.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led6.BorderLight = System.Drawing.Color.White;
			this.Led6.BorderMode = Led.BorderModeEnum.Flat;
			this.Led6.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led6.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led6.Direction = Led.LedDirectEnum.Positive;
			this.Led6.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led6.InLineWidth = 0;
			this.Led6.LedHeight = 1;
			this.Led6.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led6.LedSeparation = 2;
			this.Led6.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led6.LedWidth = 16;
			this.Led6.Location = new System.Drawing.Point(172, 55);
			this.Led6.Name = "Led6";
			this.Led6.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led6.OutLineWidth = 0;
			this.Led6.PosX = 3;
			this.Led6.PosY = 4;
			this.Led6.Size = new System.Drawing.Size(22, 126);
			this.Led6.TabIndex = 88;
			this.Led6.Value = 28;
			//
			//Led5
			//
			this.Led5.BackColor = System.Drawing.Color.Black;
			this.Led5.BackFillEndColor = System.Drawing.Color.Black;
			this.Led5.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led5.BorderColor = System.Drawing.SystemColors.Control;
			this.Led5.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led5.BorderLight = System.Drawing.Color.White;
			this.Led5.BorderMode = Led.BorderModeEnum.Flat;
			this.Led5.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led5.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led5.Direction = Led.LedDirectEnum.Positive;
			this.Led5.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led5.InLineWidth = 0;
			this.Led5.LedHeight = 1;
			this.Led5.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led5.LedSeparation = 2;
			this.Led5.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led5.LedWidth = 16;
			this.Led5.Location = new System.Drawing.Point(150, 55);
			this.Led5.Name = "Led5";
			this.Led5.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led5.OutLineWidth = 0;
			this.Led5.PosX = 3;
			this.Led5.PosY = 4;
			this.Led5.Size = new System.Drawing.Size(22, 126);
			this.Led5.TabIndex = 87;
			this.Led5.Value = 18;
			//
			//Led4
			//
			this.Led4.BackColor = System.Drawing.Color.Black;
			this.Led4.BackFillEndColor = System.Drawing.Color.Black;
			this.Led4.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led4.BorderColor = System.Drawing.SystemColors.Control;
			this.Led4.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led4.BorderLight = System.Drawing.Color.White;
			this.Led4.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led4.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led4.Direction = Led.LedDirectEnum.Positive;
			this.Led4.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led4.InLineWidth = 0;
			this.Led4.LedHeight = 1;
			this.Led4.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led4.LedSeparation = 2;
			this.Led4.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led4.LedWidth = 16;
			this.Led4.Location = new System.Drawing.Point(128, 55);
			this.Led4.Name = "Led4";
			this.Led4.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led4.OutLineWidth = 0;
			this.Led4.PosX = 3;
			this.Led4.PosY = 4;
			this.Led4.Size = new System.Drawing.Size(22, 126);
			this.Led4.TabIndex = 86;
			this.Led4.Value = 19;
			//
			//Led3
			//
			this.Led3.BackColor = System.Drawing.Color.Black;
			this.Led3.BackFillEndColor = System.Drawing.Color.Black;
			this.Led3.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led3.BorderColor = System.Drawing.SystemColors.Control;
			this.Led3.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led3.BorderLight = System.Drawing.Color.White;
			this.Led3.BorderMode = Led.BorderModeEnum.Flat;
			this.Led3.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led3.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led3.Direction = Led.LedDirectEnum.Positive;
			this.Led3.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led3.InLineWidth = 0;
			this.Led3.LedHeight = 1;
			this.Led3.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led3.LedSeparation = 2;
			this.Led3.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led3.LedWidth = 16;
			this.Led3.Location = new System.Drawing.Point(106, 55);
			this.Led3.Name = "Led3";
			this.Led3.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led3.OutLineWidth = 0;
			this.Led3.PosX = 3;
			this.Led3.PosY = 4;
			this.Led3.Size = new System.Drawing.Size(22, 126);
			this.Led3.TabIndex = 85;
			this.Led3.Value = 16;
			//
			//Led2
			//
			this.Led2.BackColor = System.Drawing.Color.Black;
			this.Led2.BackFillEndColor = System.Drawing.Color.Black;
			this.Led2.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led2.BorderColor = System.Drawing.SystemColors.Control;
			this.Led2.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led2.BorderLight = System.Drawing.Color.White;
			this.Led2.BorderMode = Led.BorderModeEnum.Flat;
			this.Led2.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led2.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led2.Direction = Led.LedDirectEnum.Positive;
			this.Led2.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led2.InLineWidth = 0;
			this.Led2.LedHeight = 1;
			this.Led2.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led2.LedSeparation = 2;
			this.Led2.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led2.LedWidth = 16;
			this.Led2.Location = new System.Drawing.Point(84, 55);
			this.Led2.Name = "Led2";
			this.Led2.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led2.OutLineWidth = 0;
			this.Led2.PosX = 3;
			this.Led2.PosY = 4;
			this.Led2.Size = new System.Drawing.Size(22, 126);
			this.Led2.TabIndex = 84;
			this.Led2.Value = 25;
			//
			//Led1
			//
			this.Led1.BackColor = System.Drawing.Color.Black;
			this.Led1.BackFillEndColor = System.Drawing.Color.Black;
			this.Led1.BackFillStartColor = System.Drawing.Color.Gray;
			this.Led1.BorderColor = System.Drawing.SystemColors.Control;
			this.Led1.BorderGradientMode = Led.BackGradientEnum.None;
			this.Led1.BorderLight = System.Drawing.Color.White;
			this.Led1.BorderMode = Led.BorderModeEnum.Flat;
			this.Led1.BorderShadow = System.Drawing.SystemColors.ControlDark;
			this.Led1.Cursor = System.Windows.Forms.Cursors.Default;
			this.Led1.Direction = Led.LedDirectEnum.Positive;
			this.Led1.GraphicSmooth = CSTPainter.GraphicSmooth.AntiAlias;
			this.Led1.InLineWidth = 0;
			this.Led1.LedHeight = 1;
			this.Led1.Leds.AddRange(new ZALVAREX.Win.LEDComponent.LedItem[] { this.LedItem1, this.LedItem2, this.LedItem3, this.LedItem4, this.LedItem5, this.LedItem6, this.LedItem7, this.LedItem8, this.LedItem9, this.LedItem10, this.LedItem11, this.LedItem12, this.LedItem13, this.LedItem14, this.LedItem15, this.LedItem16, this.LedItem17, this.LedItem18, this.LedItem19, this.LedItem20, this.LedItem21, this.LedItem22, this.LedItem23, this.LedItem24, this.LedItem25, this.LedItem26, this.LedItem27, this.LedItem28, this.LedItem29, this.LedItem30, this.LedItem31, this.LedItem32, this.LedItem33, this.LedItem34, this.LedItem35, this.LedItem36, this.LedItem37, this.LedItem38, this.LedItem39, this.LedItem40 });
			this.Led1.LedSeparation = 2;
			this.Led1.LedStyles.AddRange(new ZALVAREX.Win.LEDComponent.LedStyleItem[] { this.LedStyleItem1 });
			this.Led1.LedWidth = 16;
			this.Led1.Location = new System.Drawing.Point(62, 55);
			this.Led1.Name = "Led1";
			this.Led1.Orientation = Led.LedOrientationEnum.Vertical;
			this.Led1.OutLineWidth = 0;
			this.Led1.PosX = 3;
			this.Led1.PosY = 4;
			this.Led1.Size = new System.Drawing.Size(22, 126);
			this.Led1.TabIndex = 83;
			this.Led1.Value = 15;
			//
			//chkGlassEffect
			//
			this.chkGlassEffect.AutoSize = true;
			this.chkGlassEffect.Checked = true;
			this.chkGlassEffect.CheckState = System.Windows.Forms.CheckState.Checked;
			this.chkGlassEffect.Location = new System.Drawing.Point(120, 334);
			this.chkGlassEffect.Name = "chkGlassEffect";
			this.chkGlassEffect.Size = new System.Drawing.Size(92, 19);
			this.chkGlassEffect.TabIndex = 199;
			this.chkGlassEffect.Text = "Glass Effect";
			this.chkGlassEffect.UseVisualStyleBackColor = true;
			this.chkGlassEffect.CheckedChanged += new System.EventHandler(this.chkGlassEffect_CheckedChanged);
			//
			//Form1
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(7f, 15f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(621, 607);
			this.Controls.Add(this.chkGlassEffect);
			this.Controls.Add(this.Led34);
			this.Controls.Add(this.Led35);
			this.Controls.Add(this.Led36);
			this.Controls.Add(this.Led37);
			this.Controls.Add(this.Label8);
			this.Controls.Add(this.Label9);
			this.Controls.Add(this.Label10);
			this.Controls.Add(this.Led31);
			this.Controls.Add(this.Led32);
			this.Controls.Add(this.Led33);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.Led30);
			this.Controls.Add(this.Led29);
			this.Controls.Add(this.Led28);
			this.Controls.Add(this.Led27);
			this.Controls.Add(this.Led26);
			this.Controls.Add(this.Led25);
			this.Controls.Add(this.Led24);
			this.Controls.Add(this.Led23);
			this.Controls.Add(this.Led22);
			this.Controls.Add(this.Led21);
			this.Controls.Add(this.Led20);
			this.Controls.Add(this.Led19);
			this.Controls.Add(this.Led18);
			this.Controls.Add(this.Led17);
			this.Controls.Add(this.Led16);
			this.Controls.Add(this.Led15);
			this.Controls.Add(this.Led14);
			this.Controls.Add(this.Led13);
			this.Controls.Add(this.lblBinary);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.Led12);
			this.Controls.Add(this.Led11);
			this.Controls.Add(this.Led10);
			this.Controls.Add(this.Led9);
			this.Controls.Add(this.Led8);
			this.Controls.Add(this.Led7);
			this.Controls.Add(this.Led6);
			this.Controls.Add(this.Led5);
			this.Controls.Add(this.Led4);
			this.Controls.Add(this.Led3);
			this.Controls.Add(this.Led2);
			this.Controls.Add(this.Led1);
			this.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Name = "Form1";
			this.Text = "Form1";
			this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.Form1_FormClosing);
			this.Load += new System.EventHandler(this.Form1_Load);
			this.ResumeLayout(false);
			this.PerformLayout();
		}

	}
}
