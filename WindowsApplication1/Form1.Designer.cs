using System.Windows.Forms;

namespace WindowsApplication1 {
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1: Form {

        private System.ComponentModel.IContainer components;

        private System.Windows.Forms.Button _Button1;

        internal virtual System.Windows.Forms.Button Button1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button1_Click);
                if ((this._Button1 != null)) {
                    this._Button1.Click -= eventHandler;
                }
                this._Button1 = value;
                if ((this._Button1 != null)) {
                    this._Button1.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Button _Button2;

        internal virtual System.Windows.Forms.Button Button2 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button2_Click);
                if ((this._Button2 != null)) {
                    this._Button2.Click -= eventHandler;
                }
                this._Button2 = value;
                if ((this._Button2 != null)) {
                    this._Button2.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.TextBox _TextBox0;

        internal virtual System.Windows.Forms.TextBox TextBox0 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox0;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox0 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox1;

        internal virtual System.Windows.Forms.TextBox TextBox1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox1 = value;
            }
        }

        private System.Windows.Forms.Button _Button4;

        internal virtual System.Windows.Forms.Button Button4 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button4_Click);
                if ((this._Button4 != null)) {
                    this._Button4.Click -= eventHandler;
                }
                this._Button4 = value;
                if ((this._Button4 != null)) {
                    this._Button4.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Button _Button5;

        internal virtual System.Windows.Forms.Button Button5 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button5_Click);
                if ((this._Button5 != null)) {
                    this._Button5.Click -= eventHandler;
                }
                this._Button5 = value;
                if ((this._Button5 != null)) {
                    this._Button5.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.TextBox _TextBox2;

        internal virtual System.Windows.Forms.TextBox TextBox2 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox2 = value;
            }
        }

        private System.Windows.Forms.Button _Button6;

        internal virtual System.Windows.Forms.Button Button6 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button6;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button6_Click);
                if ((this._Button6 != null)) {
                    this._Button6.Click -= eventHandler;
                }
                this._Button6 = value;
                if ((this._Button6 != null)) {
                    this._Button6.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Button _Button7;

        internal virtual System.Windows.Forms.Button Button7 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button7;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button7_Click);
                if ((this._Button7 != null)) {
                    this._Button7.Click -= eventHandler;
                }
                this._Button7 = value;
                if ((this._Button7 != null)) {
                    this._Button7.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.TextBox _TextBox3;

        internal virtual System.Windows.Forms.TextBox TextBox3 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox3 = value;
            }
        }

        private System.Windows.Forms.Button _Button8;

        internal virtual System.Windows.Forms.Button Button8 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button8;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button8_Click);
                if ((this._Button8 != null)) {
                    this._Button8.Click -= eventHandler;
                }
                this._Button8 = value;
                if ((this._Button8 != null)) {
                    this._Button8.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Button _Button9;

        internal virtual System.Windows.Forms.Button Button9 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button9;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button9_Click);
                if ((this._Button9 != null)) {
                    this._Button9.Click -= eventHandler;
                }
                this._Button9 = value;
                if ((this._Button9 != null)) {
                    this._Button9.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Label _Label3;

        internal virtual System.Windows.Forms.Label Label3 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label3 = value;
            }
        }

        private System.Windows.Forms.Label _Label2;

        internal virtual System.Windows.Forms.Label Label2 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label2 = value;
            }
        }

        private System.Windows.Forms.Label _Label1;

        internal virtual System.Windows.Forms.Label Label1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label1 = value;
            }
        }

        private System.Windows.Forms.Timer _Timer1;

        internal virtual System.Windows.Forms.Timer Timer1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Timer1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Timer1 = value;
            }
        }

        private System.Windows.Forms.Panel _Panel1;

        internal virtual System.Windows.Forms.Panel Panel1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Panel1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Panel1 = value;
            }
        }

        private System.Windows.Forms.Label _Label5;

        internal virtual System.Windows.Forms.Label Label5 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label5 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox5;

        internal virtual System.Windows.Forms.TextBox TextBox5 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox5 = value;
            }
        }

        private System.Windows.Forms.Button _Button12;

        internal virtual System.Windows.Forms.Button Button12 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button12;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button12_Click);
                if ((this._Button12 != null)) {
                    this._Button12.Click -= eventHandler;
                }
                this._Button12 = value;
                if ((this._Button12 != null)) {
                    this._Button12.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Button _Button11;

        internal virtual System.Windows.Forms.Button Button11 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button11;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button11_Click);
                if ((this._Button11 != null)) {
                    this._Button11.Click -= eventHandler;
                }
                this._Button11 = value;
                if ((this._Button11 != null)) {
                    this._Button11.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Label _Label4;

        internal virtual System.Windows.Forms.Label Label4 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label4 = value;
            }
        }

        private System.Windows.Forms.TextBox _TextBox4;

        internal virtual System.Windows.Forms.TextBox TextBox4 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox4 = value;
            }
        }

        private System.Windows.Forms.Button _Button10;

        internal virtual System.Windows.Forms.Button Button10 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button10;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button10_Click);
                if ((this._Button10 != null)) {
                    this._Button10.Click -= eventHandler;
                }
                this._Button10 = value;
                if ((this._Button10 != null)) {
                    this._Button10.Click += eventHandler;
                }
            }
        }

        private System.Windows.Forms.Button _Button3;

        internal virtual System.Windows.Forms.Button Button3 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Button3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                System.EventHandler eventHandler = new System.EventHandler(Button3_Click);
                if ((this._Button3 != null)) {
                    this._Button3.Click -= eventHandler;
                }
                this._Button3 = value;
                if ((this._Button3 != null)) {
                    this._Button3.Click += eventHandler;
                }
            }
        }

        [System.Diagnostics.DebuggerNonUserCode()]
        public Form1() : 
                base() {
            this.Load += new System.EventHandler(this.Form1_Load);

            // このコールは Windows フォーム デザイナで必要です。
            InitializeComponent();
        }

        // フォームはコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing) {
            try {
                if ((disposing && (this.components != null))) {
                    this.components.Dispose();
                }
            }
            finally {
                base.Dispose(disposing);
            }
        }

        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.Button1 = new System.Windows.Forms.Button();
            this.Button2 = new System.Windows.Forms.Button();
            this.Button4 = new System.Windows.Forms.Button();
            this.Button5 = new System.Windows.Forms.Button();
            this.Button6 = new System.Windows.Forms.Button();
            this.Button7 = new System.Windows.Forms.Button();
            this.Button8 = new System.Windows.Forms.Button();
            this.Button9 = new System.Windows.Forms.Button();
            this.Label3 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.Panel1 = new System.Windows.Forms.Panel();
            this.Label5 = new System.Windows.Forms.Label();
            this.TextBox5 = new System.Windows.Forms.TextBox();
            this.Button12 = new System.Windows.Forms.Button();
            this.Button11 = new System.Windows.Forms.Button();
            this.Label4 = new System.Windows.Forms.Label();
            this.TextBox4 = new System.Windows.Forms.TextBox();
            this.Button10 = new System.Windows.Forms.Button();
            this.Button3 = new System.Windows.Forms.Button();
            this.TextBox1 = new System.Windows.Forms.TextBox();
            this.TextBox2 = new System.Windows.Forms.TextBox();
            this.TextBox3 = new System.Windows.Forms.TextBox();
            this.TextBox0 = new System.Windows.Forms.TextBox();
            this.Panel1.SuspendLayout();
            this.SuspendLayout();
            //Button1
            this.Button1.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button1.Location = new System.Drawing.Point(401, 170);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(121, 22);
            this.Button1.TabIndex = 0;
            this.Button1.Text = "Solver Select";
            this.Button1.UseVisualStyleBackColor = true;
            //Button2
            this.Button2.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button2.Location = new System.Drawing.Point(9, 198);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(513, 35);
            this.Button2.TabIndex = 1;
            this.Button2.Text = "Analysis start";
            this.Button2.UseVisualStyleBackColor = true;
            //Button4
            this.Button4.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button4.Location = new System.Drawing.Point(392, 3);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(59, 23);
            this.Button4.TabIndex = 6;
            this.Button4.Text = "Select";
            this.Button4.UseVisualStyleBackColor = true;
            //Button5
            this.Button5.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button5.Location = new System.Drawing.Point(457, 3);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(56, 23);
            this.Button5.TabIndex = 8;
            this.Button5.Text = "Reset";
            this.Button5.UseVisualStyleBackColor = true;
            //Button6
            this.Button6.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button6.Location = new System.Drawing.Point(392, 32);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(59, 23);
            this.Button6.TabIndex = 10;
            this.Button6.Text = "Select";
            this.Button6.UseVisualStyleBackColor = true;
            //Button7
            this.Button7.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button7.Location = new System.Drawing.Point(457, 32);
            this.Button7.Name = "Button7";
            this.Button7.Size = new System.Drawing.Size(56, 23);
            this.Button7.TabIndex = 11;
            this.Button7.Text = "Reset";
            this.Button7.UseVisualStyleBackColor = true;
            //Button8
            this.Button8.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button8.Location = new System.Drawing.Point(392, 61);
            this.Button8.Name = "Button8";
            this.Button8.Size = new System.Drawing.Size(59, 23);
            this.Button8.TabIndex = 18;
            this.Button8.Text = "Select";
            this.Button8.UseVisualStyleBackColor = true;
            //Button9
            this.Button9.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button9.Location = new System.Drawing.Point(457, 61);
            this.Button9.Name = "Button9";
            this.Button9.Size = new System.Drawing.Size(56, 23);
            this.Button9.TabIndex = 19;
            this.Button9.Text = "Reset";
            this.Button9.UseVisualStyleBackColor = true;
            //Label3
            this.Label3.AutoSize = true;
            this.Label3.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label3.Location = new System.Drawing.Point(3, 65);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(31, 15);
            this.Label3.TabIndex = 16;
            this.Label3.Text = "003";
            //Label2
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label2.Location = new System.Drawing.Point(3, 36);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(31, 15);
            this.Label2.TabIndex = 13;
            this.Label2.Text = "002";
            //Label1
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label1.Location = new System.Drawing.Point(3, 7);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(31, 15);
            this.Label1.TabIndex = 12;
            this.Label1.Text = "001";
            //Panel1
            this.Panel1.AutoScroll = true;
            this.Panel1.Controls.Add(this.Label5);
            this.Panel1.Controls.Add(this.TextBox5);
            this.Panel1.Controls.Add(this.Button12);
            this.Panel1.Controls.Add(this.Button11);
            this.Panel1.Controls.Add(this.Label4);
            this.Panel1.Controls.Add(this.TextBox4);
            this.Panel1.Controls.Add(this.Button10);
            this.Panel1.Controls.Add(this.Button3);
            this.Panel1.Controls.Add(this.TextBox1);
            this.Panel1.Controls.Add(this.TextBox2);
            this.Panel1.Controls.Add(this.TextBox3);
            this.Panel1.Controls.Add(this.Label3);
            this.Panel1.Controls.Add(this.Button9);
            this.Panel1.Controls.Add(this.Label2);
            this.Panel1.Controls.Add(this.Button4);
            this.Panel1.Controls.Add(this.Label1);
            this.Panel1.Controls.Add(this.Button8);
            this.Panel1.Controls.Add(this.Button6);
            this.Panel1.Controls.Add(this.Button5);
            this.Panel1.Controls.Add(this.Button7);
            this.Panel1.Location = new System.Drawing.Point(9, 3);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(539, 147);
            this.Panel1.TabIndex = 25;
            //Label5
            this.Label5.AutoSize = true;
            this.Label5.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label5.Location = new System.Drawing.Point(3, 123);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(31, 15);
            this.Label5.TabIndex = 27;
            this.Label5.Text = "005";
            //TextBox5
            this.TextBox5.DataBindings.Add(new System.Windows.Forms.Binding("Text", global::My.MySettings.Default, "TextBox5", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged));
            this.TextBox5.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox5.Location = new System.Drawing.Point(40, 120);
            this.TextBox5.Name = "TextBox5";
            this.TextBox5.Size = new System.Drawing.Size(346, 22);
            this.TextBox5.TabIndex = 26;
            this.TextBox5.Text = global::My.MySettings.Default.TextBox5;
            //Button12
            this.Button12.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button12.Location = new System.Drawing.Point(457, 119);
            this.Button12.Name = "Button12";
            this.Button12.Size = new System.Drawing.Size(56, 23);
            this.Button12.TabIndex = 25;
            this.Button12.Text = "Reset";
            this.Button12.UseVisualStyleBackColor = true;
            //Button11
            this.Button11.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button11.Location = new System.Drawing.Point(392, 119);
            this.Button11.Name = "Button11";
            this.Button11.Size = new System.Drawing.Size(59, 23);
            this.Button11.TabIndex = 24;
            this.Button11.Text = "Select";
            this.Button11.UseVisualStyleBackColor = true;
            //Label4
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label4.Location = new System.Drawing.Point(3, 93);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(31, 15);
            this.Label4.TabIndex = 23;
            this.Label4.Text = "004";
            //TextBox4
            this.TextBox4.DataBindings.Add(new System.Windows.Forms.Binding("Text", global::My.MySettings.Default, "TextBox4", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged));
            this.TextBox4.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox4.Location = new System.Drawing.Point(40, 91);
            this.TextBox4.Name = "TextBox4";
            this.TextBox4.Size = new System.Drawing.Size(346, 22);
            this.TextBox4.TabIndex = 22;
            this.TextBox4.Text = global::My.MySettings.Default.TextBox4;
            //Button10
            this.Button10.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button10.Location = new System.Drawing.Point(457, 90);
            this.Button10.Name = "Button10";
            this.Button10.Size = new System.Drawing.Size(56, 23);
            this.Button10.TabIndex = 21;
            this.Button10.Text = "Reset";
            this.Button10.UseVisualStyleBackColor = true;
            //Button3
            this.Button3.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Button3.Location = new System.Drawing.Point(392, 90);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(59, 23);
            this.Button3.TabIndex = 20;
            this.Button3.Text = "Select";
            this.Button3.UseVisualStyleBackColor = true;
            //TextBox1
            this.TextBox1.DataBindings.Add(new System.Windows.Forms.Binding("Text", global::My.MySettings.Default, "TextBox1", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged));
            this.TextBox1.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox1.Location = new System.Drawing.Point(40, 4);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new System.Drawing.Size(346, 22);
            this.TextBox1.TabIndex = 5;
            this.TextBox1.Text = global::My.MySettings.Default.TextBox1;
            //TextBox2
            this.TextBox2.DataBindings.Add(new System.Windows.Forms.Binding("Text", global::My.MySettings.Default, "TextBox2", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged));
            this.TextBox2.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox2.Location = new System.Drawing.Point(40, 33);
            this.TextBox2.Name = "TextBox2";
            this.TextBox2.Size = new System.Drawing.Size(346, 22);
            this.TextBox2.TabIndex = 9;
            this.TextBox2.Text = global::My.MySettings.Default.TextBox2;
            //TextBox3
            this.TextBox3.DataBindings.Add(new System.Windows.Forms.Binding("Text", global::My.MySettings.Default, "TextBox3", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged));
            this.TextBox3.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox3.Location = new System.Drawing.Point(40, 62);
            this.TextBox3.Name = "TextBox3";
            this.TextBox3.Size = new System.Drawing.Size(346, 22);
            this.TextBox3.TabIndex = 14;
            this.TextBox3.Text = global::My.MySettings.Default.TextBox3;
            //TextBox0
            this.TextBox0.DataBindings.Add(new System.Windows.Forms.Binding("Text", global::My.MySettings.Default, "TextBox0", true, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged));
            this.TextBox0.Font = new System.Drawing.Font("MS UI Gothic", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox0.Location = new System.Drawing.Point(9, 170);
            this.TextBox0.Name = "TextBox0";
            this.TextBox0.Size = new System.Drawing.Size(386, 22);
            this.TextBox0.TabIndex = 2;
            this.TextBox0.Text = global::My.MySettings.Default.TextBox0;
            //Form1
            this.AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 12.0F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(529, 243);
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.TextBox0);
            this.Controls.Add(this.Button2);
            this.Controls.Add(this.Button1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.Icon = (System.Drawing.Icon)(resources.GetObject("$this.Icon"));
            this.Name = "Form1";
            this.Text = "Batch processing for Nastran ver1.0.0.0b";
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
