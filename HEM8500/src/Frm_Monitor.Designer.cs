using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace HEM8500
{
    public partial class Frm_Monitor : Form
    {
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.Panel1 = new System.Windows.Forms.Panel();
            this.GroupBox3 = new System.Windows.Forms.GroupBox();
            this.Label47 = new System.Windows.Forms.Label();
            this.Label48 = new System.Windows.Forms.Label();
            this.Label49 = new System.Windows.Forms.Label();
            this.Label50 = new System.Windows.Forms.Label();
            this.Label51 = new System.Windows.Forms.Label();
            this.Label52 = new System.Windows.Forms.Label();
            this.Label57 = new System.Windows.Forms.Label();
            this.Label58 = new System.Windows.Forms.Label();
            this.Label59 = new System.Windows.Forms.Label();
            this.Label60 = new System.Windows.Forms.Label();
            this.Label61 = new System.Windows.Forms.Label();
            this.Label62 = new System.Windows.Forms.Label();
            this.Panel3 = new System.Windows.Forms.Panel();
            this.Button3 = new System.Windows.Forms.Button();
            this.Label70 = new System.Windows.Forms.Label();
            this.Button1 = new System.Windows.Forms.Button();
            this.Label69 = new System.Windows.Forms.Label();
            this.Button2 = new System.Windows.Forms.Button();
            this.Label68 = new System.Windows.Forms.Label();
            this.GroupBox2 = new System.Windows.Forms.GroupBox();
            this.Label82 = new System.Windows.Forms.Label();
            this.Label71 = new System.Windows.Forms.Label();
            this.GroupBox9 = new System.Windows.Forms.GroupBox();
            this.Label24 = new System.Windows.Forms.Label();
            this.Label20 = new System.Windows.Forms.Label();
            this.Label15 = new System.Windows.Forms.Label();
            this.Label14 = new System.Windows.Forms.Label();
            this.Label13 = new System.Windows.Forms.Label();
            this.Label119 = new System.Windows.Forms.Label();
            this.Label12 = new System.Windows.Forms.Label();
            this.Label120 = new System.Windows.Forms.Label();
            this.Label117 = new System.Windows.Forms.Label();
            this.Label118 = new System.Windows.Forms.Label();
            this.GroupBox17 = new System.Windows.Forms.GroupBox();
            this.PictureBox11 = new System.Windows.Forms.PictureBox();
            this.PictureBox7 = new System.Windows.Forms.PictureBox();
            this.PictureBox6 = new System.Windows.Forms.PictureBox();
            this.PictureBox5 = new System.Windows.Forms.PictureBox();
            this.PictureBox4 = new System.Windows.Forms.PictureBox();
            this.PictureBox3 = new System.Windows.Forms.PictureBox();
            this.PictureBox2 = new System.Windows.Forms.PictureBox();
            this.Label72 = new System.Windows.Forms.Label();
            this.Label22 = new System.Windows.Forms.Label();
            this.PictureBox1 = new System.Windows.Forms.PictureBox();
            this.Label19 = new System.Windows.Forms.Label();
            this.Label53 = new System.Windows.Forms.Label();
            this.Label54 = new System.Windows.Forms.Label();
            this.Label55 = new System.Windows.Forms.Label();
            this.Label56 = new System.Windows.Forms.Label();
            this.Label66 = new System.Windows.Forms.Label();
            this.GroupBox16 = new System.Windows.Forms.GroupBox();
            this.PictureBox10 = new System.Windows.Forms.PictureBox();
            this.PictureBox9 = new System.Windows.Forms.PictureBox();
            this.PictureBox35 = new System.Windows.Forms.PictureBox();
            this.PictureBox8 = new System.Windows.Forms.PictureBox();
            this.PictureBox39 = new System.Windows.Forms.PictureBox();
            this.Label45 = new System.Windows.Forms.Label();
            this.Label44 = new System.Windows.Forms.Label();
            this.Label74 = new System.Windows.Forms.Label();
            this.Label73 = new System.Windows.Forms.Label();
            this.Label41 = new System.Windows.Forms.Label();
            this.Label25 = new System.Windows.Forms.Label();
            this.Label26 = new System.Windows.Forms.Label();
            this.PictureBox15 = new System.Windows.Forms.PictureBox();
            this.PictureBox14 = new System.Windows.Forms.PictureBox();
            this.Label42 = new System.Windows.Forms.Label();
            this.Label21 = new System.Windows.Forms.Label();
            this.GroupBox13 = new System.Windows.Forms.GroupBox();
            this.ListBox1 = new System.Windows.Forms.ListBox();
            this.Label46 = new System.Windows.Forms.Label();
            this.ListBox4 = new System.Windows.Forms.ListBox();
            this.Label43 = new System.Windows.Forms.Label();
            this.GroupBox11 = new System.Windows.Forms.GroupBox();
            this.Panel4 = new System.Windows.Forms.Panel();
            this.Label100 = new System.Windows.Forms.Label();
            this.Label99 = new System.Windows.Forms.Label();
            this.Label98 = new System.Windows.Forms.Label();
            this.Label97 = new System.Windows.Forms.Label();
            this.Label96 = new System.Windows.Forms.Label();
            this.Label95 = new System.Windows.Forms.Label();
            this.Label90 = new System.Windows.Forms.Label();
            this.Label89 = new System.Windows.Forms.Label();
            this.Label88 = new System.Windows.Forms.Label();
            this.Label87 = new System.Windows.Forms.Label();
            this.Label86 = new System.Windows.Forms.Label();
            this.Label85 = new System.Windows.Forms.Label();
            this.Label84 = new System.Windows.Forms.Label();
            this.Label83 = new System.Windows.Forms.Label();
            this.Panel2 = new System.Windows.Forms.Panel();
            this.Label31 = new System.Windows.Forms.Label();
            this.Label23 = new System.Windows.Forms.Label();
            this.Label30 = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.Label3 = new System.Windows.Forms.Label();
            this.Label40 = new System.Windows.Forms.Label();
            this.Label38 = new System.Windows.Forms.Label();
            this.Label80 = new System.Windows.Forms.Label();
            this.Label67 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label36 = new System.Windows.Forms.Label();
            this.Label10 = new System.Windows.Forms.Label();
            this.Label16 = new System.Windows.Forms.Label();
            this.Label18 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.Label65 = new System.Windows.Forms.Label();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label35 = new System.Windows.Forms.Label();
            this.Label9 = new System.Windows.Forms.Label();
            this.Label11 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label104 = new System.Windows.Forms.Label();
            this.Label105 = new System.Windows.Forms.Label();
            this.Label39 = new System.Windows.Forms.Label();
            this.Label37 = new System.Windows.Forms.Label();
            this.Label79 = new System.Windows.Forms.Label();
            this.Label64 = new System.Windows.Forms.Label();
            this.Label111 = new System.Windows.Forms.Label();
            this.Label63 = new System.Windows.Forms.Label();
            this.Label106 = new System.Windows.Forms.Label();
            this.Label112 = new System.Windows.Forms.Label();
            this.Label109 = new System.Windows.Forms.Label();
            this.Label107 = new System.Windows.Forms.Label();
            this.Label108 = new System.Windows.Forms.Label();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.Label34 = new System.Windows.Forms.Label();
            this.Label78 = new System.Windows.Forms.Label();
            this.Label27 = new System.Windows.Forms.Label();
            this.Label77 = new System.Windows.Forms.Label();
            this.Label29 = new System.Windows.Forms.Label();
            this.Label76 = new System.Windows.Forms.Label();
            this.Label28 = new System.Windows.Forms.Label();
            this.Label75 = new System.Windows.Forms.Label();
            this.Label33 = new System.Windows.Forms.Label();
            this.Label32 = new System.Windows.Forms.Label();
            this.GroupBox8 = new System.Windows.Forms.GroupBox();
            this.Label94 = new System.Windows.Forms.Label();
            this.Label93 = new System.Windows.Forms.Label();
            this.Label92 = new System.Windows.Forms.Label();
            this.Label91 = new System.Windows.Forms.Label();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.Label81 = new System.Windows.Forms.Label();
            this.Label101 = new System.Windows.Forms.Label();
            this.Label102 = new System.Windows.Forms.Label();
            this.Panel1.SuspendLayout();
            this.GroupBox3.SuspendLayout();
            this.Panel3.SuspendLayout();
            this.GroupBox2.SuspendLayout();
            this.GroupBox9.SuspendLayout();
            this.GroupBox17.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox11).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox7).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox5).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox1).BeginInit();
            this.GroupBox16.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox10).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox9).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox35).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox8).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox39).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox15).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox14).BeginInit();
            this.GroupBox13.SuspendLayout();
            this.GroupBox11.SuspendLayout();
            this.Panel4.SuspendLayout();
            this.Panel2.SuspendLayout();
            this.GroupBox1.SuspendLayout();
            this.GroupBox8.SuspendLayout();
            this.SuspendLayout();
            // 
            // Panel1
            // 
            this.Panel1.Controls.Add(this.Label81);
            this.Panel1.Controls.Add(this.GroupBox3);
            this.Panel1.Controls.Add(this.Panel3);
            this.Panel1.Controls.Add(this.GroupBox2);
            this.Panel1.Controls.Add(this.GroupBox9);
            this.Panel1.Controls.Add(this.GroupBox17);
            this.Panel1.Controls.Add(this.GroupBox16);
            this.Panel1.Controls.Add(this.GroupBox13);
            this.Panel1.Controls.Add(this.GroupBox11);
            this.Panel1.Controls.Add(this.GroupBox1);
            this.Panel1.Controls.Add(this.GroupBox8);
            this.Panel1.Location = new System.Drawing.Point(17, 7);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(1026, 763);
            this.Panel1.TabIndex = 1;
            // 
            // GroupBox3
            // 
            this.GroupBox3.Controls.Add(this.Label47);
            this.GroupBox3.Controls.Add(this.Label48);
            this.GroupBox3.Controls.Add(this.Label49);
            this.GroupBox3.Controls.Add(this.Label50);
            this.GroupBox3.Controls.Add(this.Label51);
            this.GroupBox3.Controls.Add(this.Label52);
            this.GroupBox3.Controls.Add(this.Label57);
            this.GroupBox3.Controls.Add(this.Label58);
            this.GroupBox3.Controls.Add(this.Label59);
            this.GroupBox3.Controls.Add(this.Label60);
            this.GroupBox3.Controls.Add(this.Label61);
            this.GroupBox3.Controls.Add(this.Label62);
            this.GroupBox3.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox3.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox3.Location = new System.Drawing.Point(460, 279);
            this.GroupBox3.Name = "GroupBox3";
            this.GroupBox3.Size = new System.Drawing.Size(262, 163);
            this.GroupBox3.TabIndex = 70;
            this.GroupBox3.TabStop = false;
            this.GroupBox3.Text = "保养信息";
            // 
            // Label47
            // 
            this.Label47.AutoSize = true;
            this.Label47.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label47.ForeColor = System.Drawing.Color.Sienna;
            this.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label47.Location = new System.Drawing.Point(173, 125);
            this.Label47.Name = "Label47";
            this.Label47.Size = new System.Drawing.Size(32, 19);
            this.Label47.TabIndex = 25;
            this.Label47.Text = "- - -";
            this.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label48
            // 
            this.Label48.AutoSize = true;
            this.Label48.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label48.ForeColor = System.Drawing.Color.Sienna;
            this.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label48.Location = new System.Drawing.Point(173, 63);
            this.Label48.Name = "Label48";
            this.Label48.Size = new System.Drawing.Size(32, 19);
            this.Label48.TabIndex = 27;
            this.Label48.Text = "- - -";
            this.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label49
            // 
            this.Label49.AutoSize = true;
            this.Label49.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label49.ForeColor = System.Drawing.Color.Sienna;
            this.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label49.Location = new System.Drawing.Point(173, 31);
            this.Label49.Name = "Label49";
            this.Label49.Size = new System.Drawing.Size(32, 19);
            this.Label49.TabIndex = 28;
            this.Label49.Text = "- - -";
            this.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label50
            // 
            this.Label50.AutoSize = true;
            this.Label50.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label50.ForeColor = System.Drawing.Color.Sienna;
            this.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label50.Location = new System.Drawing.Point(173, 95);
            this.Label50.Name = "Label50";
            this.Label50.Size = new System.Drawing.Size(32, 19);
            this.Label50.TabIndex = 26;
            this.Label50.Text = "- - -";
            this.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label51
            // 
            this.Label51.AutoSize = true;
            this.Label51.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label51.ForeColor = System.Drawing.Color.Sienna;
            this.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label51.Location = new System.Drawing.Point(170, 200);
            this.Label51.Name = "Label51";
            this.Label51.Size = new System.Drawing.Size(32, 19);
            this.Label51.TabIndex = 23;
            this.Label51.Text = "- - -";
            this.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Label51.Visible = false;
            // 
            // Label52
            // 
            this.Label52.AutoSize = true;
            this.Label52.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label52.ForeColor = System.Drawing.Color.Sienna;
            this.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label52.Location = new System.Drawing.Point(170, 173);
            this.Label52.Name = "Label52";
            this.Label52.Size = new System.Drawing.Size(32, 19);
            this.Label52.TabIndex = 24;
            this.Label52.Text = "- - -";
            this.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Label52.Visible = false;
            // 
            // Label57
            // 
            this.Label57.AutoSize = true;
            this.Label57.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label57.ForeColor = System.Drawing.Color.Black;
            this.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label57.Location = new System.Drawing.Point(17, 202);
            this.Label57.Name = "Label57";
            this.Label57.Size = new System.Drawing.Size(119, 14);
            this.Label57.TabIndex = 30;
            this.Label57.Text = "累计空滤保养时间";
            this.Label57.Visible = false;
            // 
            // Label58
            // 
            this.Label58.AutoSize = true;
            this.Label58.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label58.ForeColor = System.Drawing.Color.Black;
            this.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label58.Location = new System.Drawing.Point(17, 175);
            this.Label58.Name = "Label58";
            this.Label58.Size = new System.Drawing.Size(91, 14);
            this.Label58.TabIndex = 29;
            this.Label58.Text = "空滤保养次数";
            this.Label58.Visible = false;
            // 
            // Label59
            // 
            this.Label59.AutoSize = true;
            this.Label59.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label59.ForeColor = System.Drawing.Color.Black;
            this.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label59.Location = new System.Drawing.Point(11, 97);
            this.Label59.Name = "Label59";
            this.Label59.Size = new System.Drawing.Size(91, 14);
            this.Label59.TabIndex = 31;
            this.Label59.Text = "柴滤保养次数";
            // 
            // Label60
            // 
            this.Label60.AutoSize = true;
            this.Label60.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label60.ForeColor = System.Drawing.Color.Black;
            this.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label60.Location = new System.Drawing.Point(11, 33);
            this.Label60.Name = "Label60";
            this.Label60.Size = new System.Drawing.Size(91, 14);
            this.Label60.TabIndex = 34;
            this.Label60.Text = "机滤保养次数";
            // 
            // Label61
            // 
            this.Label61.AutoSize = true;
            this.Label61.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label61.ForeColor = System.Drawing.Color.Black;
            this.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label61.Location = new System.Drawing.Point(11, 65);
            this.Label61.Name = "Label61";
            this.Label61.Size = new System.Drawing.Size(119, 14);
            this.Label61.TabIndex = 32;
            this.Label61.Text = "累计机滤保养时间";
            // 
            // Label62
            // 
            this.Label62.AutoSize = true;
            this.Label62.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label62.ForeColor = System.Drawing.Color.Black;
            this.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label62.Location = new System.Drawing.Point(11, 127);
            this.Label62.Name = "Label62";
            this.Label62.Size = new System.Drawing.Size(119, 14);
            this.Label62.TabIndex = 33;
            this.Label62.Text = "累计柴滤保养时间";
            // 
            // Panel3
            // 
            this.Panel3.Controls.Add(this.Button3);
            this.Panel3.Controls.Add(this.Label70);
            this.Panel3.Controls.Add(this.Button1);
            this.Panel3.Controls.Add(this.Label69);
            this.Panel3.Controls.Add(this.Button2);
            this.Panel3.Controls.Add(this.Label68);
            this.Panel3.Location = new System.Drawing.Point(724, 506);
            this.Panel3.Name = "Panel3";
            this.Panel3.Size = new System.Drawing.Size(297, 99);
            this.Panel3.TabIndex = 84;
            // 
            // Button3
            // 
            this.Button3.BackgroundImage = global::HEM8500.My.Resources.Resources._1;
            this.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            this.Button3.Location = new System.Drawing.Point(205, 17);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(88, 45);
            this.Button3.TabIndex = 80;
            this.Button3.UseVisualStyleBackColor = true;
            // 
            // Label70
            // 
            this.Label70.Font = new System.Drawing.Font("宋体", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.Label70.ForeColor = System.Drawing.Color.Black;
            this.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label70.Location = new System.Drawing.Point(205, 71);
            this.Label70.Name = "Label70";
            this.Label70.Size = new System.Drawing.Size(88, 14);
            this.Label70.TabIndex = 83;
            this.Label70.Text = "停机";
            this.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Button1
            // 
            this.Button1.BackgroundImage = global::HEM8500.My.Resources.Resources._3;
            this.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            this.Button1.Location = new System.Drawing.Point(5, 17);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(88, 45);
            this.Button1.TabIndex = 78;
            this.Button1.UseVisualStyleBackColor = true;
            // 
            // Label69
            // 
            this.Label69.Font = new System.Drawing.Font("宋体", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.Label69.ForeColor = System.Drawing.Color.Black;
            this.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label69.Location = new System.Drawing.Point(88, 70);
            this.Label69.Name = "Label69";
            this.Label69.Size = new System.Drawing.Size(120, 14);
            this.Label69.TabIndex = 82;
            this.Label69.Text = "小时计清零";
            this.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Button2
            // 
            this.Button2.BackgroundImage = global::HEM8500.My.Resources.Resources._2;
            this.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
            this.Button2.Location = new System.Drawing.Point(105, 17);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(88, 45);
            this.Button2.TabIndex = 79;
            this.Button2.UseVisualStyleBackColor = true;
            // 
            // Label68
            // 
            this.Label68.Font = new System.Drawing.Font("宋体", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(134)));
            this.Label68.ForeColor = System.Drawing.Color.Black;
            this.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label68.Location = new System.Drawing.Point(5, 69);
            this.Label68.Name = "Label68";
            this.Label68.Size = new System.Drawing.Size(88, 14);
            this.Label68.TabIndex = 81;
            this.Label68.Text = "起动";
            this.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // GroupBox2
            // 
            this.GroupBox2.Controls.Add(this.Label82);
            this.GroupBox2.Controls.Add(this.Label71);
            this.GroupBox2.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox2.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox2.Location = new System.Drawing.Point(733, 370);
            this.GroupBox2.Name = "GroupBox2";
            this.GroupBox2.Size = new System.Drawing.Size(262, 99);
            this.GroupBox2.TabIndex = 74;
            this.GroupBox2.TabStop = false;
            this.GroupBox2.Text = "发动机状态";
            // 
            // Label82
            // 
            this.Label82.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label82.ForeColor = System.Drawing.Color.Sienna;
            this.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label82.Location = new System.Drawing.Point(6, 57);
            this.Label82.Name = "Label82";
            this.Label82.Size = new System.Drawing.Size(250, 30);
            this.Label82.TabIndex = 1;
            this.Label82.Text = "- - -";
            this.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label71
            // 
            this.Label71.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label71.ForeColor = System.Drawing.Color.Sienna;
            this.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label71.Location = new System.Drawing.Point(6, 25);
            this.Label71.Name = "Label71";
            this.Label71.Size = new System.Drawing.Size(254, 30);
            this.Label71.TabIndex = 1;
            this.Label71.Text = "- - -";
            this.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // GroupBox9
            // 
            this.GroupBox9.Controls.Add(this.Label24);
            this.GroupBox9.Controls.Add(this.Label20);
            this.GroupBox9.Controls.Add(this.Label15);
            this.GroupBox9.Controls.Add(this.Label14);
            this.GroupBox9.Controls.Add(this.Label13);
            this.GroupBox9.Controls.Add(this.Label119);
            this.GroupBox9.Controls.Add(this.Label12);
            this.GroupBox9.Controls.Add(this.Label120);
            this.GroupBox9.Controls.Add(this.Label117);
            this.GroupBox9.Controls.Add(this.Label118);
            this.GroupBox9.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox9.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox9.Location = new System.Drawing.Point(460, 480);
            this.GroupBox9.Name = "GroupBox9";
            this.GroupBox9.Size = new System.Drawing.Size(262, 185);
            this.GroupBox9.TabIndex = 73;
            this.GroupBox9.TabStop = false;
            this.GroupBox9.Text = "模块信息";
            // 
            // Label24
            // 
            this.Label24.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label24.ForeColor = System.Drawing.Color.Sienna;
            this.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label24.Location = new System.Drawing.Point(104, 152);
            this.Label24.Name = "Label24";
            this.Label24.Size = new System.Drawing.Size(108, 15);
            this.Label24.TabIndex = 33;
            this.Label24.Text = "- - -";
            this.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label20
            // 
            this.Label20.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label20.ForeColor = System.Drawing.Color.Sienna;
            this.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label20.Location = new System.Drawing.Point(104, 123);
            this.Label20.Name = "Label20";
            this.Label20.Size = new System.Drawing.Size(108, 15);
            this.Label20.TabIndex = 33;
            this.Label20.Text = "- - -";
            this.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label15
            // 
            this.Label15.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label15.ForeColor = System.Drawing.Color.Sienna;
            this.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label15.Location = new System.Drawing.Point(104, 94);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(108, 15);
            this.Label15.TabIndex = 33;
            this.Label15.Text = "- - -";
            this.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label14.ForeColor = System.Drawing.Color.Black;
            this.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label14.Location = new System.Drawing.Point(11, 152);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(63, 14);
            this.Label14.TabIndex = 32;
            this.Label14.Text = "发布日期";
            this.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label13
            // 
            this.Label13.AutoSize = true;
            this.Label13.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label13.ForeColor = System.Drawing.Color.Black;
            this.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label13.Location = new System.Drawing.Point(11, 123);
            this.Label13.Name = "Label13";
            this.Label13.Size = new System.Drawing.Size(63, 14);
            this.Label13.TabIndex = 32;
            this.Label13.Text = "硬件版本";
            this.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label119
            // 
            this.Label119.AutoSize = true;
            this.Label119.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label119.ForeColor = System.Drawing.Color.Black;
            this.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label119.Location = new System.Drawing.Point(11, 65);
            this.Label119.Name = "Label119";
            this.Label119.Size = new System.Drawing.Size(63, 14);
            this.Label119.TabIndex = 32;
            this.Label119.Text = "模块时间";
            this.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label12
            // 
            this.Label12.AutoSize = true;
            this.Label12.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label12.ForeColor = System.Drawing.Color.Black;
            this.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label12.Location = new System.Drawing.Point(11, 94);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(63, 14);
            this.Label12.TabIndex = 29;
            this.Label12.Text = "软件版本";
            this.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label120
            // 
            this.Label120.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label120.ForeColor = System.Drawing.Color.Sienna;
            this.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label120.Location = new System.Drawing.Point(105, 63);
            this.Label120.Name = "Label120";
            this.Label120.Size = new System.Drawing.Size(114, 19);
            this.Label120.TabIndex = 31;
            this.Label120.Text = "XX:XX:XX";
            this.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label117
            // 
            this.Label117.AutoSize = true;
            this.Label117.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label117.ForeColor = System.Drawing.Color.Black;
            this.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label117.Location = new System.Drawing.Point(11, 36);
            this.Label117.Name = "Label117";
            this.Label117.Size = new System.Drawing.Size(63, 14);
            this.Label117.TabIndex = 29;
            this.Label117.Text = "模块日期";
            this.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label118
            // 
            this.Label118.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label118.ForeColor = System.Drawing.Color.Sienna;
            this.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label118.Location = new System.Drawing.Point(105, 34);
            this.Label118.Name = "Label118";
            this.Label118.Size = new System.Drawing.Size(114, 19);
            this.Label118.TabIndex = 27;
            this.Label118.Text = "XX-XX-XX";
            this.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // GroupBox17
            // 
            this.GroupBox17.Controls.Add(this.PictureBox11);
            this.GroupBox17.Controls.Add(this.PictureBox7);
            this.GroupBox17.Controls.Add(this.PictureBox6);
            this.GroupBox17.Controls.Add(this.PictureBox5);
            this.GroupBox17.Controls.Add(this.PictureBox4);
            this.GroupBox17.Controls.Add(this.PictureBox3);
            this.GroupBox17.Controls.Add(this.PictureBox2);
            this.GroupBox17.Controls.Add(this.Label72);
            this.GroupBox17.Controls.Add(this.Label22);
            this.GroupBox17.Controls.Add(this.PictureBox1);
            this.GroupBox17.Controls.Add(this.Label19);
            this.GroupBox17.Controls.Add(this.Label53);
            this.GroupBox17.Controls.Add(this.Label54);
            this.GroupBox17.Controls.Add(this.Label55);
            this.GroupBox17.Controls.Add(this.Label56);
            this.GroupBox17.Controls.Add(this.Label66);
            this.GroupBox17.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox17.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox17.Location = new System.Drawing.Point(462, 9);
            this.GroupBox17.Name = "GroupBox17";
            this.GroupBox17.Size = new System.Drawing.Size(262, 249);
            this.GroupBox17.TabIndex = 71;
            this.GroupBox17.TabStop = false;
            this.GroupBox17.Text = "输入口";
            // 
            // PictureBox11
            // 
            this.PictureBox11.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox11.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox11.Image = global::HEM8500.My.Resources.Resources.急停_断;
            this.PictureBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox11.Location = new System.Drawing.Point(217, 205);
            this.PictureBox11.Name = "PictureBox11";
            this.PictureBox11.Size = new System.Drawing.Size(39, 23);
            this.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox11.TabIndex = 20;
            this.PictureBox11.TabStop = false;
            // 
            // PictureBox7
            // 
            this.PictureBox7.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox7.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox7.Location = new System.Drawing.Point(222, 185);
            this.PictureBox7.Name = "PictureBox7";
            this.PictureBox7.Size = new System.Drawing.Size(32, 16);
            this.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox7.TabIndex = 20;
            this.PictureBox7.TabStop = false;
            // 
            // PictureBox6
            // 
            this.PictureBox6.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox6.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox6.Location = new System.Drawing.Point(222, 159);
            this.PictureBox6.Name = "PictureBox6";
            this.PictureBox6.Size = new System.Drawing.Size(32, 16);
            this.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox6.TabIndex = 18;
            this.PictureBox6.TabStop = false;
            // 
            // PictureBox5
            // 
            this.PictureBox5.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox5.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox5.Location = new System.Drawing.Point(222, 133);
            this.PictureBox5.Name = "PictureBox5";
            this.PictureBox5.Size = new System.Drawing.Size(32, 16);
            this.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox5.TabIndex = 20;
            this.PictureBox5.TabStop = false;
            // 
            // PictureBox4
            // 
            this.PictureBox4.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox4.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox4.Location = new System.Drawing.Point(222, 107);
            this.PictureBox4.Name = "PictureBox4";
            this.PictureBox4.Size = new System.Drawing.Size(32, 16);
            this.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox4.TabIndex = 18;
            this.PictureBox4.TabStop = false;
            // 
            // PictureBox3
            // 
            this.PictureBox3.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox3.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox3.Location = new System.Drawing.Point(222, 81);
            this.PictureBox3.Name = "PictureBox3";
            this.PictureBox3.Size = new System.Drawing.Size(32, 16);
            this.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox3.TabIndex = 16;
            this.PictureBox3.TabStop = false;
            // 
            // PictureBox2
            // 
            this.PictureBox2.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox2.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox2.Location = new System.Drawing.Point(222, 55);
            this.PictureBox2.Name = "PictureBox2";
            this.PictureBox2.Size = new System.Drawing.Size(32, 16);
            this.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox2.TabIndex = 14;
            this.PictureBox2.TabStop = false;
            // 
            // Label72
            // 
            this.Label72.AutoSize = true;
            this.Label72.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label72.ForeColor = System.Drawing.Color.Black;
            this.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label72.Location = new System.Drawing.Point(11, 212);
            this.Label72.Name = "Label72";
            this.Label72.Size = new System.Drawing.Size(63, 14);
            this.Label72.TabIndex = 19;
            this.Label72.Text = "紧急停机";
            // 
            // Label22
            // 
            this.Label22.AutoSize = true;
            this.Label22.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label22.ForeColor = System.Drawing.Color.Black;
            this.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label22.Location = new System.Drawing.Point(11, 185);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(119, 14);
            this.Label22.TabIndex = 19;
            this.Label22.Text = "空滤堵塞报警输入";
            // 
            // PictureBox1
            // 
            this.PictureBox1.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox1.Image = global::HEM8500.My.Resources.Resources.开关_断;
            this.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox1.Location = new System.Drawing.Point(222, 29);
            this.PictureBox1.Name = "PictureBox1";
            this.PictureBox1.Size = new System.Drawing.Size(32, 16);
            this.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox1.TabIndex = 1;
            this.PictureBox1.TabStop = false;
            // 
            // Label19
            // 
            this.Label19.AutoSize = true;
            this.Label19.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label19.ForeColor = System.Drawing.Color.Black;
            this.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label19.Location = new System.Drawing.Point(11, 159);
            this.Label19.Name = "Label19";
            this.Label19.Size = new System.Drawing.Size(105, 14);
            this.Label19.TabIndex = 17;
            this.Label19.Text = "水位低报警输入";
            // 
            // Label53
            // 
            this.Label53.AutoSize = true;
            this.Label53.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label53.ForeColor = System.Drawing.Color.Black;
            this.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label53.Location = new System.Drawing.Point(11, 133);
            this.Label53.Name = "Label53";
            this.Label53.Size = new System.Drawing.Size(63, 14);
            this.Label53.TabIndex = 19;
            this.Label53.Text = "输入口 5";
            // 
            // Label54
            // 
            this.Label54.AutoSize = true;
            this.Label54.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label54.ForeColor = System.Drawing.Color.Black;
            this.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label54.Location = new System.Drawing.Point(11, 107);
            this.Label54.Name = "Label54";
            this.Label54.Size = new System.Drawing.Size(63, 14);
            this.Label54.TabIndex = 17;
            this.Label54.Text = "输入口 4";
            // 
            // Label55
            // 
            this.Label55.AutoSize = true;
            this.Label55.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label55.ForeColor = System.Drawing.Color.Black;
            this.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label55.Location = new System.Drawing.Point(11, 81);
            this.Label55.Name = "Label55";
            this.Label55.Size = new System.Drawing.Size(63, 14);
            this.Label55.TabIndex = 15;
            this.Label55.Text = "输入口 3";
            // 
            // Label56
            // 
            this.Label56.AutoSize = true;
            this.Label56.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label56.ForeColor = System.Drawing.Color.Black;
            this.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label56.Location = new System.Drawing.Point(11, 29);
            this.Label56.Name = "Label56";
            this.Label56.Size = new System.Drawing.Size(63, 14);
            this.Label56.TabIndex = 13;
            this.Label56.Text = "输入口 1";
            // 
            // Label66
            // 
            this.Label66.AutoSize = true;
            this.Label66.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label66.ForeColor = System.Drawing.Color.Black;
            this.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label66.Location = new System.Drawing.Point(11, 55);
            this.Label66.Name = "Label66";
            this.Label66.Size = new System.Drawing.Size(63, 14);
            this.Label66.TabIndex = 0;
            this.Label66.Text = "输入口 2";
            // 
            // GroupBox16
            // 
            this.GroupBox16.Controls.Add(this.PictureBox10);
            this.GroupBox16.Controls.Add(this.PictureBox9);
            this.GroupBox16.Controls.Add(this.PictureBox35);
            this.GroupBox16.Controls.Add(this.PictureBox8);
            this.GroupBox16.Controls.Add(this.PictureBox39);
            this.GroupBox16.Controls.Add(this.Label45);
            this.GroupBox16.Controls.Add(this.Label44);
            this.GroupBox16.Controls.Add(this.Label74);
            this.GroupBox16.Controls.Add(this.Label73);
            this.GroupBox16.Controls.Add(this.Label41);
            this.GroupBox16.Controls.Add(this.Label25);
            this.GroupBox16.Controls.Add(this.Label26);
            this.GroupBox16.Controls.Add(this.PictureBox15);
            this.GroupBox16.Controls.Add(this.PictureBox14);
            this.GroupBox16.Controls.Add(this.Label42);
            this.GroupBox16.Controls.Add(this.Label21);
            this.GroupBox16.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox16.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox16.Location = new System.Drawing.Point(733, 9);
            this.GroupBox16.Name = "GroupBox16";
            this.GroupBox16.Size = new System.Drawing.Size(262, 249);
            this.GroupBox16.TabIndex = 72;
            this.GroupBox16.TabStop = false;
            this.GroupBox16.Text = "输出口";
            // 
            // PictureBox10
            // 
            this.PictureBox10.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox10.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox10.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox10.Location = new System.Drawing.Point(235, 82);
            this.PictureBox10.Name = "PictureBox10";
            this.PictureBox10.Size = new System.Drawing.Size(16, 16);
            this.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox10.TabIndex = 66;
            this.PictureBox10.TabStop = false;
            // 
            // PictureBox9
            // 
            this.PictureBox9.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox9.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox9.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox9.Location = new System.Drawing.Point(235, 108);
            this.PictureBox9.Name = "PictureBox9";
            this.PictureBox9.Size = new System.Drawing.Size(16, 16);
            this.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox9.TabIndex = 66;
            this.PictureBox9.TabStop = false;
            // 
            // PictureBox35
            // 
            this.PictureBox35.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox35.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox35.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox35.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox35.Location = new System.Drawing.Point(235, 160);
            this.PictureBox35.Name = "PictureBox35";
            this.PictureBox35.Size = new System.Drawing.Size(16, 16);
            this.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox35.TabIndex = 66;
            this.PictureBox35.TabStop = false;
            // 
            // PictureBox8
            // 
            this.PictureBox8.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox8.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox8.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox8.Location = new System.Drawing.Point(235, 134);
            this.PictureBox8.Name = "PictureBox8";
            this.PictureBox8.Size = new System.Drawing.Size(16, 16);
            this.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox8.TabIndex = 65;
            this.PictureBox8.TabStop = false;
            // 
            // PictureBox39
            // 
            this.PictureBox39.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox39.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox39.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox39.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox39.Location = new System.Drawing.Point(235, 186);
            this.PictureBox39.Name = "PictureBox39";
            this.PictureBox39.Size = new System.Drawing.Size(16, 16);
            this.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox39.TabIndex = 65;
            this.PictureBox39.TabStop = false;
            // 
            // Label45
            // 
            this.Label45.AutoSize = true;
            this.Label45.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label45.ForeColor = System.Drawing.Color.Black;
            this.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label45.Location = new System.Drawing.Point(9, 82);
            this.Label45.Name = "Label45";
            this.Label45.Size = new System.Drawing.Size(91, 14);
            this.Label45.TabIndex = 63;
            this.Label45.Text = "起动输出状态";
            // 
            // Label44
            // 
            this.Label44.AutoSize = true;
            this.Label44.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label44.ForeColor = System.Drawing.Color.Black;
            this.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label44.Location = new System.Drawing.Point(9, 108);
            this.Label44.Name = "Label44";
            this.Label44.Size = new System.Drawing.Size(84, 14);
            this.Label44.TabIndex = 63;
            this.Label44.Text = "ECU电源状态";
            // 
            // Label74
            // 
            this.Label74.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label74.ForeColor = System.Drawing.Color.Sienna;
            this.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label74.Location = new System.Drawing.Point(108, 205);
            this.Label74.Name = "Label74";
            this.Label74.Size = new System.Drawing.Size(150, 39);
            this.Label74.TabIndex = 64;
            this.Label74.Text = "- - -";
            this.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // Label73
            // 
            this.Label73.AutoSize = true;
            this.Label73.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label73.ForeColor = System.Drawing.Color.Black;
            this.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label73.Location = new System.Drawing.Point(9, 213);
            this.Label73.Name = "Label73";
            this.Label73.Size = new System.Drawing.Size(77, 14);
            this.Label73.TabIndex = 64;
            this.Label73.Text = "4-20mA输出";
            // 
            // Label41
            // 
            this.Label41.AutoSize = true;
            this.Label41.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label41.ForeColor = System.Drawing.Color.Black;
            this.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label41.Location = new System.Drawing.Point(9, 134);
            this.Label41.Name = "Label41";
            this.Label41.Size = new System.Drawing.Size(91, 14);
            this.Label41.TabIndex = 64;
            this.Label41.Text = "诊断输出状态";
            // 
            // Label25
            // 
            this.Label25.AutoSize = true;
            this.Label25.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label25.ForeColor = System.Drawing.Color.Black;
            this.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label25.Location = new System.Drawing.Point(9, 160);
            this.Label25.Name = "Label25";
            this.Label25.Size = new System.Drawing.Size(133, 14);
            this.Label25.TabIndex = 63;
            this.Label25.Text = "诊断上翻页输出状态";
            // 
            // Label26
            // 
            this.Label26.AutoSize = true;
            this.Label26.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label26.ForeColor = System.Drawing.Color.Black;
            this.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label26.Location = new System.Drawing.Point(9, 186);
            this.Label26.Name = "Label26";
            this.Label26.Size = new System.Drawing.Size(133, 14);
            this.Label26.TabIndex = 64;
            this.Label26.Text = "诊断下翻页输出状态";
            // 
            // PictureBox15
            // 
            this.PictureBox15.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox15.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox15.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox15.Location = new System.Drawing.Point(235, 55);
            this.PictureBox15.Name = "PictureBox15";
            this.PictureBox15.Size = new System.Drawing.Size(16, 16);
            this.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox15.TabIndex = 22;
            this.PictureBox15.TabStop = false;
            // 
            // PictureBox14
            // 
            this.PictureBox14.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox14.Cursor = System.Windows.Forms.Cursors.Default;
            this.PictureBox14.Image = global::HEM8500.My.Resources.Resources.Green_Ulight;
            this.PictureBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.PictureBox14.Location = new System.Drawing.Point(235, 29);
            this.PictureBox14.Name = "PictureBox14";
            this.PictureBox14.Size = new System.Drawing.Size(16, 16);
            this.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.PictureBox14.TabIndex = 20;
            this.PictureBox14.TabStop = false;
            // 
            // Label42
            // 
            this.Label42.AutoSize = true;
            this.Label42.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label42.ForeColor = System.Drawing.Color.Black;
            this.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label42.Location = new System.Drawing.Point(9, 29);
            this.Label42.Name = "Label42";
            this.Label42.Size = new System.Drawing.Size(63, 14);
            this.Label42.TabIndex = 17;
            this.Label42.Text = "输出口 1";
            // 
            // Label21
            // 
            this.Label21.AutoSize = true;
            this.Label21.Font = new System.Drawing.Font("宋体", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label21.ForeColor = System.Drawing.Color.Black;
            this.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label21.Location = new System.Drawing.Point(9, 55);
            this.Label21.Name = "Label21";
            this.Label21.Size = new System.Drawing.Size(63, 14);
            this.Label21.TabIndex = 17;
            this.Label21.Text = "输出口 2";
            // 
            // GroupBox13
            // 
            this.GroupBox13.Controls.Add(this.ListBox1);
            this.GroupBox13.Controls.Add(this.Label46);
            this.GroupBox13.Controls.Add(this.ListBox4);
            this.GroupBox13.Controls.Add(this.Label43);
            this.GroupBox13.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox13.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox13.Location = new System.Drawing.Point(7, 568);
            this.GroupBox13.Name = "GroupBox13";
            this.GroupBox13.Size = new System.Drawing.Size(447, 187);
            this.GroupBox13.TabIndex = 68;
            this.GroupBox13.TabStop = false;
            this.GroupBox13.Text = "报警";
            // 
            // ListBox1
            // 
            this.ListBox1.Font = new System.Drawing.Font("Arial", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ListBox1.FormattingEnabled = true;
            this.ListBox1.ItemHeight = 16;
            this.ListBox1.Location = new System.Drawing.Point(7, 50);
            this.ListBox1.Name = "ListBox1";
            this.ListBox1.Size = new System.Drawing.Size(213, 132);
            this.ListBox1.TabIndex = 12;
            this.ListBox1.Visible = false;
            // 
            // Label46
            // 
            this.Label46.BackColor = System.Drawing.Color.Yellow;
            this.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label46.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label46.ForeColor = System.Drawing.Color.Black;
            this.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label46.Location = new System.Drawing.Point(225, 22);
            this.Label46.Name = "Label46";
            this.Label46.Size = new System.Drawing.Size(213, 26);
            this.Label46.TabIndex = 9;
            this.Label46.Text = "警告";
            this.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Label46.Visible = false;
            // 
            // ListBox4
            // 
            this.ListBox4.Font = new System.Drawing.Font("Arial", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ListBox4.FormattingEnabled = true;
            this.ListBox4.ItemHeight = 16;
            this.ListBox4.Location = new System.Drawing.Point(225, 50);
            this.ListBox4.Name = "ListBox4";
            this.ListBox4.Size = new System.Drawing.Size(213, 132);
            this.ListBox4.TabIndex = 5;
            this.ListBox4.UseTabStops = false;
            this.ListBox4.Visible = false;
            // 
            // Label43
            // 
            this.Label43.BackColor = System.Drawing.Color.Red;
            this.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label43.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label43.ForeColor = System.Drawing.Color.White;
            this.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label43.Location = new System.Drawing.Point(7, 22);
            this.Label43.Name = "Label43";
            this.Label43.Size = new System.Drawing.Size(213, 26);
            this.Label43.TabIndex = 2;
            this.Label43.Text = "停机报警";
            this.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            this.Label43.Visible = false;
            // 
            // GroupBox11
            // 
            this.GroupBox11.Controls.Add(this.Label101);
            this.GroupBox11.Controls.Add(this.Panel4);
            this.GroupBox11.Controls.Add(this.Label102);
            this.GroupBox11.Controls.Add(this.Panel2);
            this.GroupBox11.Controls.Add(this.Label6);
            this.GroupBox11.Controls.Add(this.Label5);
            this.GroupBox11.Controls.Add(this.Label4);
            this.GroupBox11.Controls.Add(this.Label3);
            this.GroupBox11.Controls.Add(this.Label40);
            this.GroupBox11.Controls.Add(this.Label38);
            this.GroupBox11.Controls.Add(this.Label80);
            this.GroupBox11.Controls.Add(this.Label67);
            this.GroupBox11.Controls.Add(this.Label8);
            this.GroupBox11.Controls.Add(this.Label2);
            this.GroupBox11.Controls.Add(this.Label36);
            this.GroupBox11.Controls.Add(this.Label10);
            this.GroupBox11.Controls.Add(this.Label16);
            this.GroupBox11.Controls.Add(this.Label18);
            this.GroupBox11.Controls.Add(this.Label1);
            this.GroupBox11.Controls.Add(this.Label65);
            this.GroupBox11.Controls.Add(this.Label7);
            this.GroupBox11.Controls.Add(this.Label35);
            this.GroupBox11.Controls.Add(this.Label9);
            this.GroupBox11.Controls.Add(this.Label11);
            this.GroupBox11.Controls.Add(this.Label17);
            this.GroupBox11.Controls.Add(this.Label104);
            this.GroupBox11.Controls.Add(this.Label105);
            this.GroupBox11.Controls.Add(this.Label39);
            this.GroupBox11.Controls.Add(this.Label37);
            this.GroupBox11.Controls.Add(this.Label79);
            this.GroupBox11.Controls.Add(this.Label64);
            this.GroupBox11.Controls.Add(this.Label111);
            this.GroupBox11.Controls.Add(this.Label63);
            this.GroupBox11.Controls.Add(this.Label106);
            this.GroupBox11.Controls.Add(this.Label112);
            this.GroupBox11.Controls.Add(this.Label109);
            this.GroupBox11.Controls.Add(this.Label107);
            this.GroupBox11.Controls.Add(this.Label108);
            this.GroupBox11.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox11.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox11.Location = new System.Drawing.Point(7, 159);
            this.GroupBox11.Name = "GroupBox11";
            this.GroupBox11.Size = new System.Drawing.Size(447, 400);
            this.GroupBox11.TabIndex = 67;
            this.GroupBox11.TabStop = false;
            this.GroupBox11.Text = "发动机信息";
            // 
            // Panel4
            // 
            this.Panel4.Controls.Add(this.Label100);
            this.Panel4.Controls.Add(this.Label99);
            this.Panel4.Controls.Add(this.Label98);
            this.Panel4.Controls.Add(this.Label97);
            this.Panel4.Controls.Add(this.Label96);
            this.Panel4.Controls.Add(this.Label95);
            this.Panel4.Controls.Add(this.Label90);
            this.Panel4.Controls.Add(this.Label89);
            this.Panel4.Controls.Add(this.Label88);
            this.Panel4.Controls.Add(this.Label87);
            this.Panel4.Controls.Add(this.Label86);
            this.Panel4.Controls.Add(this.Label85);
            this.Panel4.Controls.Add(this.Label84);
            this.Panel4.Controls.Add(this.Label83);
            this.Panel4.Location = new System.Drawing.Point(5, 275);
            this.Panel4.Name = "Panel4";
            this.Panel4.Size = new System.Drawing.Size(436, 116);
            this.Panel4.TabIndex = 24;
            // 
            // Label100
            // 
            this.Label100.AutoSize = true;
            this.Label100.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label100.ForeColor = System.Drawing.Color.Sienna;
            this.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label100.Location = new System.Drawing.Point(331, 55);
            this.Label100.Name = "Label100";
            this.Label100.Size = new System.Drawing.Size(32, 19);
            this.Label100.TabIndex = 51;
            this.Label100.Text = "- - -";
            this.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label99
            // 
            this.Label99.AutoSize = true;
            this.Label99.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label99.ForeColor = System.Drawing.Color.Sienna;
            this.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label99.Location = new System.Drawing.Point(118, 57);
            this.Label99.Name = "Label99";
            this.Label99.Size = new System.Drawing.Size(32, 19);
            this.Label99.TabIndex = 50;
            this.Label99.Text = "- - -";
            this.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label98
            // 
            this.Label98.AutoSize = true;
            this.Label98.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label98.ForeColor = System.Drawing.Color.Sienna;
            this.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label98.Location = new System.Drawing.Point(331, 4);
            this.Label98.Name = "Label98";
            this.Label98.Size = new System.Drawing.Size(32, 19);
            this.Label98.TabIndex = 49;
            this.Label98.Text = "- - -";
            this.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label97
            // 
            this.Label97.AutoSize = true;
            this.Label97.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label97.ForeColor = System.Drawing.Color.Sienna;
            this.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label97.Location = new System.Drawing.Point(118, 81);
            this.Label97.Name = "Label97";
            this.Label97.Size = new System.Drawing.Size(32, 19);
            this.Label97.TabIndex = 48;
            this.Label97.Text = "- - -";
            this.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label96
            // 
            this.Label96.AutoSize = true;
            this.Label96.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label96.ForeColor = System.Drawing.Color.Sienna;
            this.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label96.Location = new System.Drawing.Point(331, 32);
            this.Label96.Name = "Label96";
            this.Label96.Size = new System.Drawing.Size(32, 19);
            this.Label96.TabIndex = 47;
            this.Label96.Text = "- - -";
            this.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label95
            // 
            this.Label95.AutoSize = true;
            this.Label95.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label95.ForeColor = System.Drawing.Color.Sienna;
            this.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label95.Location = new System.Drawing.Point(118, 32);
            this.Label95.Name = "Label95";
            this.Label95.Size = new System.Drawing.Size(32, 19);
            this.Label95.TabIndex = 46;
            this.Label95.Text = "- - -";
            this.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label90
            // 
            this.Label90.AutoSize = true;
            this.Label90.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label90.ForeColor = System.Drawing.Color.Sienna;
            this.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label90.Location = new System.Drawing.Point(118, 6);
            this.Label90.Name = "Label90";
            this.Label90.Size = new System.Drawing.Size(32, 19);
            this.Label90.TabIndex = 45;
            this.Label90.Text = "- - -";
            this.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label89
            // 
            this.Label89.AutoSize = true;
            this.Label89.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label89.ForeColor = System.Drawing.Color.Black;
            this.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label89.Location = new System.Drawing.Point(213, 60);
            this.Label89.Name = "Label89";
            this.Label89.Size = new System.Drawing.Size(63, 14);
            this.Label89.TabIndex = 44;
            this.Label89.Text = "燃气温度";
            // 
            // Label88
            // 
            this.Label88.AutoSize = true;
            this.Label88.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label88.ForeColor = System.Drawing.Color.Black;
            this.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label88.Location = new System.Drawing.Point(9, 60);
            this.Label88.Name = "Label88";
            this.Label88.Size = new System.Drawing.Size(63, 14);
            this.Label88.TabIndex = 43;
            this.Label88.Text = "燃气压力";
            // 
            // Label87
            // 
            this.Label87.AutoSize = true;
            this.Label87.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label87.ForeColor = System.Drawing.Color.Black;
            this.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label87.Location = new System.Drawing.Point(213, 9);
            this.Label87.Name = "Label87";
            this.Label87.Size = new System.Drawing.Size(49, 14);
            this.Label87.TabIndex = 42;
            this.Label87.Text = "空燃比";
            // 
            // Label86
            // 
            this.Label86.AutoSize = true;
            this.Label86.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label86.ForeColor = System.Drawing.Color.Black;
            this.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label86.Location = new System.Drawing.Point(9, 84);
            this.Label86.Name = "Label86";
            this.Label86.Size = new System.Drawing.Size(63, 14);
            this.Label86.TabIndex = 41;
            this.Label86.Text = "点火正时";
            // 
            // Label85
            // 
            this.Label85.AutoSize = true;
            this.Label85.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label85.ForeColor = System.Drawing.Color.Black;
            this.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label85.Location = new System.Drawing.Point(213, 35);
            this.Label85.Name = "Label85";
            this.Label85.Size = new System.Drawing.Size(91, 14);
            this.Label85.TabIndex = 40;
            this.Label85.Text = "进气歧管温度";
            // 
            // Label84
            // 
            this.Label84.AutoSize = true;
            this.Label84.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label84.ForeColor = System.Drawing.Color.Black;
            this.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label84.Location = new System.Drawing.Point(9, 35);
            this.Label84.Name = "Label84";
            this.Label84.Size = new System.Drawing.Size(91, 14);
            this.Label84.TabIndex = 39;
            this.Label84.Text = "进气歧管压力";
            // 
            // Label83
            // 
            this.Label83.AutoSize = true;
            this.Label83.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label83.ForeColor = System.Drawing.Color.Black;
            this.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label83.Location = new System.Drawing.Point(9, 9);
            this.Label83.Name = "Label83";
            this.Label83.Size = new System.Drawing.Size(77, 14);
            this.Label83.TabIndex = 38;
            this.Label83.Text = "节气门开度";
            // 
            // Panel2
            // 
            this.Panel2.BackColor = System.Drawing.Color.PaleGreen;
            this.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Panel2.Controls.Add(this.Label31);
            this.Panel2.Controls.Add(this.Label23);
            this.Panel2.Controls.Add(this.Label30);
            this.Panel2.Location = new System.Drawing.Point(0, 244);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new System.Drawing.Size(446, 25);
            this.Panel2.TabIndex = 23;
            // 
            // Label31
            // 
            this.Label31.AutoSize = true;
            this.Label31.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label31.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0);
            this.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label31.Location = new System.Drawing.Point(13, 4);
            this.Label31.Name = "Label31";
            this.Label31.Size = new System.Drawing.Size(77, 14);
            this.Label31.TabIndex = 21;
            this.Label31.Text = "手油门有效";
            // 
            // Label23
            // 
            this.Label23.AutoSize = true;
            this.Label23.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label23.ForeColor = System.Drawing.Color.Black;
            this.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label23.Location = new System.Drawing.Point(217, 4);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(63, 14);
            this.Label23.TabIndex = 21;
            this.Label23.Text = "目标转速";
            // 
            // Label30
            // 
            this.Label30.AutoSize = true;
            this.Label30.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label30.ForeColor = System.Drawing.Color.Sienna;
            this.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label30.Location = new System.Drawing.Point(335, 1);
            this.Label30.Name = "Label30";
            this.Label30.Size = new System.Drawing.Size(32, 19);
            this.Label30.TabIndex = 1;
            this.Label30.Text = "- - -";
            this.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label6.ForeColor = System.Drawing.Color.Sienna;
            this.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label6.Location = new System.Drawing.Point(123, 220);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(32, 19);
            this.Label6.TabIndex = 1;
            this.Label6.Text = "- - -";
            this.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label5.ForeColor = System.Drawing.Color.Sienna;
            this.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label5.Location = new System.Drawing.Point(123, 195);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(32, 19);
            this.Label5.TabIndex = 1;
            this.Label5.Text = "- - -";
            this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label4.ForeColor = System.Drawing.Color.Sienna;
            this.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label4.Location = new System.Drawing.Point(123, 170);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(32, 19);
            this.Label4.TabIndex = 1;
            this.Label4.Text = "- - -";
            this.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label3.ForeColor = System.Drawing.Color.Sienna;
            this.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label3.Location = new System.Drawing.Point(123, 120);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(32, 19);
            this.Label3.TabIndex = 1;
            this.Label3.Text = "- - -";
            this.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label40
            // 
            this.Label40.AutoSize = true;
            this.Label40.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label40.ForeColor = System.Drawing.Color.Sienna;
            this.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label40.Location = new System.Drawing.Point(123, 95);
            this.Label40.Name = "Label40";
            this.Label40.Size = new System.Drawing.Size(32, 19);
            this.Label40.TabIndex = 1;
            this.Label40.Text = "- - -";
            this.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label38
            // 
            this.Label38.AutoSize = true;
            this.Label38.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label38.ForeColor = System.Drawing.Color.Sienna;
            this.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label38.Location = new System.Drawing.Point(336, 97);
            this.Label38.Name = "Label38";
            this.Label38.Size = new System.Drawing.Size(32, 19);
            this.Label38.TabIndex = 1;
            this.Label38.Text = "- - -";
            this.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label80
            // 
            this.Label80.AutoSize = true;
            this.Label80.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label80.ForeColor = System.Drawing.Color.Sienna;
            this.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label80.Location = new System.Drawing.Point(123, 47);
            this.Label80.Name = "Label80";
            this.Label80.Size = new System.Drawing.Size(32, 19);
            this.Label80.TabIndex = 1;
            this.Label80.Text = "- - -";
            this.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label67
            // 
            this.Label67.AutoSize = true;
            this.Label67.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label67.ForeColor = System.Drawing.Color.Sienna;
            this.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label67.Location = new System.Drawing.Point(336, 197);
            this.Label67.Name = "Label67";
            this.Label67.Size = new System.Drawing.Size(32, 19);
            this.Label67.TabIndex = 1;
            this.Label67.Text = "- - -";
            this.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label8.ForeColor = System.Drawing.Color.Sienna;
            this.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label8.Location = new System.Drawing.Point(336, 147);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(32, 19);
            this.Label8.TabIndex = 1;
            this.Label8.Text = "- - -";
            this.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label2.ForeColor = System.Drawing.Color.Sienna;
            this.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label2.Location = new System.Drawing.Point(123, 145);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(32, 19);
            this.Label2.TabIndex = 1;
            this.Label2.Text = "- - -";
            this.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label36
            // 
            this.Label36.AutoSize = true;
            this.Label36.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label36.ForeColor = System.Drawing.Color.Sienna;
            this.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label36.Location = new System.Drawing.Point(123, 70);
            this.Label36.Name = "Label36";
            this.Label36.Size = new System.Drawing.Size(32, 19);
            this.Label36.TabIndex = 0;
            this.Label36.Text = "- - -";
            this.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label10
            // 
            this.Label10.AutoSize = true;
            this.Label10.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label10.ForeColor = System.Drawing.Color.Sienna;
            this.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label10.Location = new System.Drawing.Point(123, 24);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(32, 19);
            this.Label10.TabIndex = 0;
            this.Label10.Text = "- - -";
            this.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label16.ForeColor = System.Drawing.Color.Sienna;
            this.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label16.Location = new System.Drawing.Point(336, 72);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(32, 19);
            this.Label16.TabIndex = 0;
            this.Label16.Text = "- - -";
            this.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label18
            // 
            this.Label18.AutoSize = true;
            this.Label18.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label18.ForeColor = System.Drawing.Color.Sienna;
            this.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label18.Location = new System.Drawing.Point(336, 47);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(32, 19);
            this.Label18.TabIndex = 0;
            this.Label18.Text = "- - -";
            this.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label1.ForeColor = System.Drawing.Color.Sienna;
            this.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label1.Location = new System.Drawing.Point(336, 24);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(32, 19);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "- - -";
            this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label65
            // 
            this.Label65.AutoSize = true;
            this.Label65.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label65.ForeColor = System.Drawing.Color.Sienna;
            this.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label65.Location = new System.Drawing.Point(336, 172);
            this.Label65.Name = "Label65";
            this.Label65.Size = new System.Drawing.Size(32, 19);
            this.Label65.TabIndex = 1;
            this.Label65.Text = "- - -";
            this.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label7.ForeColor = System.Drawing.Color.Sienna;
            this.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label7.Location = new System.Drawing.Point(336, 122);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(32, 19);
            this.Label7.TabIndex = 1;
            this.Label7.Text = "- - -";
            this.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label35
            // 
            this.Label35.AutoSize = true;
            this.Label35.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label35.ForeColor = System.Drawing.Color.Black;
            this.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label35.Location = new System.Drawing.Point(14, 72);
            this.Label35.Name = "Label35";
            this.Label35.Size = new System.Drawing.Size(63, 14);
            this.Label35.TabIndex = 15;
            this.Label35.Text = "电池电压";
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label9.ForeColor = System.Drawing.Color.Black;
            this.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label9.Location = new System.Drawing.Point(14, 26);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(35, 14);
            this.Label9.TabIndex = 15;
            this.Label9.Text = "转速";
            // 
            // Label11
            // 
            this.Label11.AutoSize = true;
            this.Label11.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label11.ForeColor = System.Drawing.Color.Black;
            this.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label11.Location = new System.Drawing.Point(218, 74);
            this.Label11.Name = "Label11";
            this.Label11.Size = new System.Drawing.Size(63, 14);
            this.Label11.TabIndex = 15;
            this.Label11.Text = "滑油压力";
            // 
            // Label17
            // 
            this.Label17.AutoSize = true;
            this.Label17.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label17.ForeColor = System.Drawing.Color.Black;
            this.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label17.Location = new System.Drawing.Point(218, 49);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(77, 14);
            this.Label17.TabIndex = 15;
            this.Label17.Text = "冷却液温度";
            // 
            // Label104
            // 
            this.Label104.AutoSize = true;
            this.Label104.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label104.ForeColor = System.Drawing.Color.Black;
            this.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label104.Location = new System.Drawing.Point(218, 26);
            this.Label104.Name = "Label104";
            this.Label104.Size = new System.Drawing.Size(77, 14);
            this.Label104.TabIndex = 15;
            this.Label104.Text = "冷却液压力";
            // 
            // Label105
            // 
            this.Label105.AutoSize = true;
            this.Label105.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label105.ForeColor = System.Drawing.Color.Black;
            this.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label105.Location = new System.Drawing.Point(14, 147);
            this.Label105.Name = "Label105";
            this.Label105.Size = new System.Drawing.Size(63, 14);
            this.Label105.TabIndex = 16;
            this.Label105.Text = "燃油压力";
            // 
            // Label39
            // 
            this.Label39.AutoSize = true;
            this.Label39.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label39.ForeColor = System.Drawing.Color.Black;
            this.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label39.Location = new System.Drawing.Point(14, 97);
            this.Label39.Name = "Label39";
            this.Label39.Size = new System.Drawing.Size(63, 14);
            this.Label39.TabIndex = 22;
            this.Label39.Text = "机油温度";
            // 
            // Label37
            // 
            this.Label37.AutoSize = true;
            this.Label37.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label37.ForeColor = System.Drawing.Color.Black;
            this.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label37.Location = new System.Drawing.Point(218, 99);
            this.Label37.Name = "Label37";
            this.Label37.Size = new System.Drawing.Size(63, 14);
            this.Label37.TabIndex = 22;
            this.Label37.Text = "冷却液位";
            // 
            // Label79
            // 
            this.Label79.AutoSize = true;
            this.Label79.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label79.ForeColor = System.Drawing.Color.Black;
            this.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label79.Location = new System.Drawing.Point(14, 49);
            this.Label79.Name = "Label79";
            this.Label79.Size = new System.Drawing.Size(35, 14);
            this.Label79.TabIndex = 22;
            this.Label79.Text = "扭矩";
            // 
            // Label64
            // 
            this.Label64.AutoSize = true;
            this.Label64.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label64.ForeColor = System.Drawing.Color.Black;
            this.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label64.Location = new System.Drawing.Point(218, 199);
            this.Label64.Name = "Label64";
            this.Label64.Size = new System.Drawing.Size(91, 14);
            this.Label64.TabIndex = 22;
            this.Label64.Text = "小计平均油耗";
            // 
            // Label111
            // 
            this.Label111.AutoSize = true;
            this.Label111.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label111.ForeColor = System.Drawing.Color.Black;
            this.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label111.Location = new System.Drawing.Point(218, 149);
            this.Label111.Name = "Label111";
            this.Label111.Size = new System.Drawing.Size(91, 14);
            this.Label111.TabIndex = 22;
            this.Label111.Text = "累计燃油消耗";
            // 
            // Label63
            // 
            this.Label63.AutoSize = true;
            this.Label63.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label63.ForeColor = System.Drawing.Color.Black;
            this.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label63.Location = new System.Drawing.Point(218, 174);
            this.Label63.Name = "Label63";
            this.Label63.Size = new System.Drawing.Size(63, 14);
            this.Label63.TabIndex = 21;
            this.Label63.Text = "小计油耗";
            // 
            // Label106
            // 
            this.Label106.AutoSize = true;
            this.Label106.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label106.ForeColor = System.Drawing.Color.Black;
            this.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label106.Location = new System.Drawing.Point(14, 122);
            this.Label106.Name = "Label106";
            this.Label106.Size = new System.Drawing.Size(63, 14);
            this.Label106.TabIndex = 17;
            this.Label106.Text = "燃油温度";
            // 
            // Label112
            // 
            this.Label112.AutoSize = true;
            this.Label112.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label112.ForeColor = System.Drawing.Color.Black;
            this.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label112.Location = new System.Drawing.Point(218, 124);
            this.Label112.Name = "Label112";
            this.Label112.Size = new System.Drawing.Size(63, 14);
            this.Label112.TabIndex = 21;
            this.Label112.Text = "瞬时油耗";
            // 
            // Label109
            // 
            this.Label109.AutoSize = true;
            this.Label109.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label109.ForeColor = System.Drawing.Color.Black;
            this.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label109.Location = new System.Drawing.Point(14, 172);
            this.Label109.Name = "Label109";
            this.Label109.Size = new System.Drawing.Size(77, 14);
            this.Label109.TabIndex = 18;
            this.Label109.Text = "进气口温度";
            // 
            // Label107
            // 
            this.Label107.AutoSize = true;
            this.Label107.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label107.ForeColor = System.Drawing.Color.Black;
            this.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label107.Location = new System.Drawing.Point(14, 222);
            this.Label107.Name = "Label107";
            this.Label107.Size = new System.Drawing.Size(63, 14);
            this.Label107.TabIndex = 20;
            this.Label107.Text = "涡轮压力";
            // 
            // Label108
            // 
            this.Label108.AutoSize = true;
            this.Label108.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label108.ForeColor = System.Drawing.Color.Black;
            this.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label108.Location = new System.Drawing.Point(14, 197);
            this.Label108.Name = "Label108";
            this.Label108.Size = new System.Drawing.Size(77, 14);
            this.Label108.TabIndex = 19;
            this.Label108.Text = "排气口温度";
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.Add(this.Label34);
            this.GroupBox1.Controls.Add(this.Label78);
            this.GroupBox1.Controls.Add(this.Label27);
            this.GroupBox1.Controls.Add(this.Label77);
            this.GroupBox1.Controls.Add(this.Label29);
            this.GroupBox1.Controls.Add(this.Label76);
            this.GroupBox1.Controls.Add(this.Label28);
            this.GroupBox1.Controls.Add(this.Label75);
            this.GroupBox1.Controls.Add(this.Label33);
            this.GroupBox1.Controls.Add(this.Label32);
            this.GroupBox1.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox1.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox1.Location = new System.Drawing.Point(7, 9);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(447, 139);
            this.GroupBox1.TabIndex = 66;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "传感器信息";
            // 
            // Label34
            // 
            this.Label34.AutoSize = true;
            this.Label34.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label34.ForeColor = System.Drawing.Color.Sienna;
            this.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label34.Location = new System.Drawing.Point(175, 115);
            this.Label34.Name = "Label34";
            this.Label34.Size = new System.Drawing.Size(32, 19);
            this.Label34.TabIndex = 1;
            this.Label34.Text = "- - -";
            this.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label78
            // 
            this.Label78.AutoSize = true;
            this.Label78.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label78.ForeColor = System.Drawing.Color.Black;
            this.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label78.Location = new System.Drawing.Point(14, 73);
            this.Label78.Name = "Label78";
            this.Label78.Size = new System.Drawing.Size(98, 14);
            this.Label78.TabIndex = 0;
            this.Label78.Text = "可编程传感器3";
            // 
            // Label27
            // 
            this.Label27.AutoSize = true;
            this.Label27.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label27.ForeColor = System.Drawing.Color.Black;
            this.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label27.Location = new System.Drawing.Point(14, 26);
            this.Label27.Name = "Label27";
            this.Label27.Size = new System.Drawing.Size(98, 14);
            this.Label27.TabIndex = 0;
            this.Label27.Text = "可编程传感器1";
            // 
            // Label77
            // 
            this.Label77.AutoSize = true;
            this.Label77.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label77.ForeColor = System.Drawing.Color.Black;
            this.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label77.Location = new System.Drawing.Point(14, 95);
            this.Label77.Name = "Label77";
            this.Label77.Size = new System.Drawing.Size(98, 14);
            this.Label77.TabIndex = 0;
            this.Label77.Text = "可编程传感器4";
            // 
            // Label29
            // 
            this.Label29.AutoSize = true;
            this.Label29.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label29.ForeColor = System.Drawing.Color.Black;
            this.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label29.Location = new System.Drawing.Point(14, 116);
            this.Label29.Name = "Label29";
            this.Label29.Size = new System.Drawing.Size(105, 14);
            this.Label29.TabIndex = 0;
            this.Label29.Text = "燃油液位传感器";
            // 
            // Label76
            // 
            this.Label76.AutoSize = true;
            this.Label76.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label76.ForeColor = System.Drawing.Color.Sienna;
            this.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label76.Location = new System.Drawing.Point(175, 92);
            this.Label76.Name = "Label76";
            this.Label76.Size = new System.Drawing.Size(32, 19);
            this.Label76.TabIndex = 1;
            this.Label76.Text = "- - -";
            this.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label28
            // 
            this.Label28.AutoSize = true;
            this.Label28.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label28.ForeColor = System.Drawing.Color.Black;
            this.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label28.Location = new System.Drawing.Point(14, 49);
            this.Label28.Name = "Label28";
            this.Label28.Size = new System.Drawing.Size(98, 14);
            this.Label28.TabIndex = 0;
            this.Label28.Text = "可编程传感器2";
            // 
            // Label75
            // 
            this.Label75.AutoSize = true;
            this.Label75.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label75.ForeColor = System.Drawing.Color.Sienna;
            this.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label75.Location = new System.Drawing.Point(175, 69);
            this.Label75.Name = "Label75";
            this.Label75.Size = new System.Drawing.Size(32, 19);
            this.Label75.TabIndex = 1;
            this.Label75.Text = "- - -";
            this.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label33
            // 
            this.Label33.AutoSize = true;
            this.Label33.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label33.ForeColor = System.Drawing.Color.Sienna;
            this.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label33.Location = new System.Drawing.Point(175, 46);
            this.Label33.Name = "Label33";
            this.Label33.Size = new System.Drawing.Size(32, 19);
            this.Label33.TabIndex = 1;
            this.Label33.Text = "- - -";
            this.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label32
            // 
            this.Label32.AutoSize = true;
            this.Label32.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label32.ForeColor = System.Drawing.Color.Sienna;
            this.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label32.Location = new System.Drawing.Point(175, 23);
            this.Label32.Name = "Label32";
            this.Label32.Size = new System.Drawing.Size(32, 19);
            this.Label32.TabIndex = 1;
            this.Label32.Text = "- - -";
            this.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // GroupBox8
            // 
            this.GroupBox8.Controls.Add(this.Label94);
            this.GroupBox8.Controls.Add(this.Label93);
            this.GroupBox8.Controls.Add(this.Label92);
            this.GroupBox8.Controls.Add(this.Label91);
            this.GroupBox8.Font = new System.Drawing.Font("宋体", 12F);
            this.GroupBox8.ForeColor = System.Drawing.Color.Blue;
            this.GroupBox8.Location = new System.Drawing.Point(733, 265);
            this.GroupBox8.Name = "GroupBox8";
            this.GroupBox8.Size = new System.Drawing.Size(262, 86);
            this.GroupBox8.TabIndex = 69;
            this.GroupBox8.TabStop = false;
            this.GroupBox8.Text = "累计开机";
            // 
            // Label94
            // 
            this.Label94.AutoSize = true;
            this.Label94.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label94.ForeColor = System.Drawing.Color.Black;
            this.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label94.Location = new System.Drawing.Point(7, 55);
            this.Label94.Name = "Label94";
            this.Label94.Size = new System.Drawing.Size(35, 14);
            this.Label94.TabIndex = 10;
            this.Label94.Text = "次数";
            // 
            // Label93
            // 
            this.Label93.AutoSize = true;
            this.Label93.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label93.ForeColor = System.Drawing.Color.Black;
            this.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label93.Location = new System.Drawing.Point(7, 27);
            this.Label93.Name = "Label93";
            this.Label93.Size = new System.Drawing.Size(35, 14);
            this.Label93.TabIndex = 9;
            this.Label93.Text = "时间";
            // 
            // Label92
            // 
            this.Label92.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label92.ForeColor = System.Drawing.Color.Sienna;
            this.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label92.Location = new System.Drawing.Point(72, 53);
            this.Label92.Name = "Label92";
            this.Label92.Size = new System.Drawing.Size(124, 15);
            this.Label92.TabIndex = 8;
            this.Label92.Text = "- - -";
            this.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Label91
            // 
            this.Label91.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label91.ForeColor = System.Drawing.Color.Sienna;
            this.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label91.Location = new System.Drawing.Point(72, 25);
            this.Label91.Name = "Label91";
            this.Label91.Size = new System.Drawing.Size(159, 15);
            this.Label91.TabIndex = 1;
            this.Label91.Text = "- - -";
            this.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Timer1
            // 
            this.Timer1.Interval = 300;
            // 
            // Label81
            // 
            this.Label81.AutoSize = true;
            this.Label81.Location = new System.Drawing.Point(828, 653);
            this.Label81.Name = "Label81";
            this.Label81.Size = new System.Drawing.Size(47, 12);
            this.Label81.TabIndex = 85;
            this.Label81.Text = "       ";
            // 
            // Label102
            // 
            this.Label102.AutoSize = true;
            this.Label102.Font = new System.Drawing.Font("宋体", 10.5F);
            this.Label102.ForeColor = System.Drawing.Color.Black;
            this.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label102.Location = new System.Drawing.Point(218, 222);
            this.Label102.Name = "Label102";
            this.Label102.Size = new System.Drawing.Size(63, 14);
            this.Label102.TabIndex = 52;
            this.Label102.Text = "尿素液位";
            // 
            // Label101
            // 
            this.Label101.AutoSize = true;
            this.Label101.Font = new System.Drawing.Font("Arial", 12F, System.Drawing.FontStyle.Bold);
            this.Label101.ForeColor = System.Drawing.Color.Sienna;
            this.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            this.Label101.Location = new System.Drawing.Point(336, 217);
            this.Label101.Name = "Label101";
            this.Label101.Size = new System.Drawing.Size(32, 19);
            this.Label101.TabIndex = 53;
            this.Label101.Text = "- - -";
            this.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Frm_Monitor
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1051, 793);
            this.Controls.Add(this.Panel1);
            this.Name = "Frm_Monitor";
            this.Text = "Frm_Monitor";
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.GroupBox3.ResumeLayout(false);
            this.GroupBox3.PerformLayout();
            this.Panel3.ResumeLayout(false);
            this.GroupBox2.ResumeLayout(false);
            this.GroupBox9.ResumeLayout(false);
            this.GroupBox9.PerformLayout();
            this.GroupBox17.ResumeLayout(false);
            this.GroupBox17.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox11).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox7).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox6).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox5).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox4).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox3).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox2).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox1).EndInit();
            this.GroupBox16.ResumeLayout(false);
            this.GroupBox16.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox10).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox9).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox35).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox8).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox39).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox15).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox14).EndInit();
            this.GroupBox13.ResumeLayout(false);
            this.GroupBox11.ResumeLayout(false);
            this.GroupBox11.PerformLayout();
            this.Panel4.ResumeLayout(false);
            this.Panel4.PerformLayout();
            this.Panel2.ResumeLayout(false);
            this.Panel2.PerformLayout();
            this.GroupBox1.ResumeLayout(false);
            this.GroupBox1.PerformLayout();
            this.GroupBox8.ResumeLayout(false);
            this.GroupBox8.PerformLayout();
            this.ResumeLayout(false);
        }
    }
}
