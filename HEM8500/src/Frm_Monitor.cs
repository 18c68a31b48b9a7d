/*
 * Declares the controls of a WinForms monitor window: panels, group boxes, many labels, picture
 * boxes, two list boxes, three buttons and a timer. The constructor's only step is
 * InitializeComponent, and the fields hold no controls until it has run. Dispose releases the
 * components container only on an explicit dispose, then always hands off to the base Form, which
 * tears down the window and its child controls. The test project reads several of these fields
 * directly and checks how they nest, so their names, types and parents act as a contract that a
 * layout change can break.
 */
using System.Windows.Forms;

namespace HEM8500
{
    public partial class Frm_Monitor : Form
    {
        /// <summary>
        /// Container released by Dispose; it may be null, which Dispose checks before using it.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// The test expects Panel1 to be a direct child of the form and the parent of GroupBox17.
        /// </summary>
        internal System.Windows.Forms.Panel Panel1;
        internal System.Windows.Forms.GroupBox GroupBox3;
        internal System.Windows.Forms.Label Label47;
        internal System.Windows.Forms.Label Label48;
        internal System.Windows.Forms.Label Label49;
        internal System.Windows.Forms.Label Label50;
        internal System.Windows.Forms.Label Label51;
        internal System.Windows.Forms.Label Label52;
        internal System.Windows.Forms.Label Label57;
        internal System.Windows.Forms.Label Label58;
        internal System.Windows.Forms.Label Label59;
        internal System.Windows.Forms.Label Label60;
        internal System.Windows.Forms.Label Label61;
        internal System.Windows.Forms.Label Label62;
        /// <summary>
        /// The test expects Panel3 to be the parent of Button1.
        /// </summary>
        internal System.Windows.Forms.Panel Panel3;
        /// <summary>
        /// The test requires Button1, Button2 and Button3 each to have a BackgroundImage set.
        /// </summary>
        internal System.Windows.Forms.Button Button3;
        internal System.Windows.Forms.Label Label70;
        internal System.Windows.Forms.Button Button1;
        internal System.Windows.Forms.Label Label69;
        internal System.Windows.Forms.Button Button2;
        internal System.Windows.Forms.Label Label68;
        internal System.Windows.Forms.GroupBox GroupBox2;
        internal System.Windows.Forms.Label Label82;
        internal System.Windows.Forms.Label Label71;
        internal System.Windows.Forms.GroupBox GroupBox9;
        internal System.Windows.Forms.Label Label24;
        internal System.Windows.Forms.Label Label20;
        internal System.Windows.Forms.Label Label15;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.Label Label13;
        internal System.Windows.Forms.Label Label119;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.Label Label120;
        internal System.Windows.Forms.Label Label117;
        internal System.Windows.Forms.Label Label118;
        /// <summary>
        /// The test finds this group box by the name "GroupBox17" with Controls.Find, so its Name
        /// must stay the same as the field. Every PictureBox directly inside it must have an Image.
        /// </summary>
        internal System.Windows.Forms.GroupBox GroupBox17;
        internal System.Windows.Forms.PictureBox PictureBox11;
        internal System.Windows.Forms.PictureBox PictureBox7;
        internal System.Windows.Forms.PictureBox PictureBox6;
        internal System.Windows.Forms.PictureBox PictureBox5;
        internal System.Windows.Forms.PictureBox PictureBox4;
        internal System.Windows.Forms.PictureBox PictureBox3;
        internal System.Windows.Forms.PictureBox PictureBox2;
        internal System.Windows.Forms.Label Label72;
        internal System.Windows.Forms.Label Label22;
        internal System.Windows.Forms.PictureBox PictureBox1;
        internal System.Windows.Forms.Label Label19;
        internal System.Windows.Forms.Label Label53;
        internal System.Windows.Forms.Label Label54;
        internal System.Windows.Forms.Label Label55;
        internal System.Windows.Forms.Label Label56;
        internal System.Windows.Forms.Label Label66;
        internal System.Windows.Forms.GroupBox GroupBox16;
        internal System.Windows.Forms.PictureBox PictureBox10;
        internal System.Windows.Forms.PictureBox PictureBox9;
        internal System.Windows.Forms.PictureBox PictureBox35;
        internal System.Windows.Forms.PictureBox PictureBox8;
        internal System.Windows.Forms.PictureBox PictureBox39;
        internal System.Windows.Forms.Label Label45;
        internal System.Windows.Forms.Label Label44;
        internal System.Windows.Forms.Label Label74;
        internal System.Windows.Forms.Label Label73;
        internal System.Windows.Forms.Label Label41;
        internal System.Windows.Forms.Label Label25;
        internal System.Windows.Forms.Label Label26;
        internal System.Windows.Forms.PictureBox PictureBox15;
        internal System.Windows.Forms.PictureBox PictureBox14;
        internal System.Windows.Forms.Label Label42;
        internal System.Windows.Forms.Label Label21;
        internal System.Windows.Forms.GroupBox GroupBox13;
        /// <summary>
        /// Two list boxes are declared here, ListBox1 and ListBox4.
        /// </summary>
        internal System.Windows.Forms.ListBox ListBox1;
        internal System.Windows.Forms.Label Label46;
        internal System.Windows.Forms.ListBox ListBox4;
        internal System.Windows.Forms.Label Label43;
        internal System.Windows.Forms.GroupBox GroupBox11;
        internal System.Windows.Forms.Panel Panel4;
        internal System.Windows.Forms.Label Label100;
        internal System.Windows.Forms.Label Label99;
        internal System.Windows.Forms.Label Label98;
        internal System.Windows.Forms.Label Label97;
        internal System.Windows.Forms.Label Label96;
        internal System.Windows.Forms.Label Label95;
        internal System.Windows.Forms.Label Label90;
        internal System.Windows.Forms.Label Label89;
        internal System.Windows.Forms.Label Label88;
        internal System.Windows.Forms.Label Label87;
        internal System.Windows.Forms.Label Label86;
        internal System.Windows.Forms.Label Label85;
        internal System.Windows.Forms.Label Label84;
        internal System.Windows.Forms.Label Label83;
        internal System.Windows.Forms.Panel Panel2;
        internal System.Windows.Forms.Label Label31;
        internal System.Windows.Forms.Label Label23;
        internal System.Windows.Forms.Label Label30;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.Label Label3;
        internal System.Windows.Forms.Label Label40;
        internal System.Windows.Forms.Label Label38;
        internal System.Windows.Forms.Label Label80;
        internal System.Windows.Forms.Label Label67;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.Label Label36;
        internal System.Windows.Forms.Label Label10;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label18;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Label Label65;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label35;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.Label Label11;
        internal System.Windows.Forms.Label Label17;
        internal System.Windows.Forms.Label Label104;
        internal System.Windows.Forms.Label Label105;
        internal System.Windows.Forms.Label Label39;
        internal System.Windows.Forms.Label Label37;
        internal System.Windows.Forms.Label Label79;
        internal System.Windows.Forms.Label Label64;
        internal System.Windows.Forms.Label Label111;
        internal System.Windows.Forms.Label Label63;
        internal System.Windows.Forms.Label Label106;
        internal System.Windows.Forms.Label Label112;
        internal System.Windows.Forms.Label Label109;
        internal System.Windows.Forms.Label Label107;
        internal System.Windows.Forms.Label Label108;
        /// <summary>
        /// The test expects this group box's caption to be "传感器信息" exactly, so changing its Text
        /// fails the test.
        /// </summary>
        internal System.Windows.Forms.GroupBox GroupBox1;
        internal System.Windows.Forms.Label Label34;
        internal System.Windows.Forms.Label Label78;
        internal System.Windows.Forms.Label Label27;
        internal System.Windows.Forms.Label Label77;
        internal System.Windows.Forms.Label Label29;
        internal System.Windows.Forms.Label Label76;
        internal System.Windows.Forms.Label Label28;
        internal System.Windows.Forms.Label Label75;
        internal System.Windows.Forms.Label Label33;
        internal System.Windows.Forms.Label Label32;
        internal System.Windows.Forms.GroupBox GroupBox8;
        internal System.Windows.Forms.Label Label94;
        internal System.Windows.Forms.Label Label93;
        internal System.Windows.Forms.Label Label92;
        internal System.Windows.Forms.Label Label91;
        /// <summary>
        /// A Forms Timer is a component, not a Control, so it is not in the control tree and is not
        /// counted in the test's total of 147. The test expects its Interval to be 300
        /// milliseconds.
        /// </summary>
        internal System.Windows.Forms.Timer Timer1;
        internal System.Windows.Forms.Label Label81;
        internal System.Windows.Forms.Label Label101;
        internal System.Windows.Forms.Label Label102;

        /// <summary>
        /// Fields declared above hold no controls until this constructor has run, so nothing may
        /// use them before then.
        /// </summary>
        public Frm_Monitor()
        {
            InitializeComponent();
        }

        /// <summary>
        /// disposing is true for an explicit Dispose call and false from the finalizer.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // Managed components are released only on an explicit dispose; the null check covers a
            // form whose container was never created.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            // Runs in both cases, so the base Form still releases its window handle and child
            // controls.
            base.Dispose(disposing);
        }
    }
}
