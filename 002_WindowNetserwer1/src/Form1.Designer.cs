using System.ComponentModel;

namespace WindowNetserwer1
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;

        private static global::System.Collections.Generic.List<global::System.WeakReference> __ENCList = new global::System.Collections.Generic.List<global::System.WeakReference>();

        [global::System.Diagnostics.DebuggerNonUserCode()]
        public Form1()
        {
            __ENCAddToList(this);
            InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCode()]
        private static void __ENCAddToList(object value)
        {
            var list = __ENCList;
            bool lockTaken = false;
            try
            {
                global::System.Threading.Monitor.Enter(list, ref lockTaken);
                if (__ENCList.Count == __ENCList.Capacity)
                {
                    int j = 0;
                    for (int i = 0; i < __ENCList.Count; i++)
                    {
                        var wr = __ENCList[i];
                        if (wr.IsAlive)
                        {
                            if (i != j)
                                __ENCList[j] = __ENCList[i];
                            j += 1;
                        }
                    }
                    __ENCList.RemoveRange(j, __ENCList.Count - j);
                    __ENCList.Capacity = __ENCList.Count;
                }
                __ENCList.Add(new global::System.WeakReference(value));
            }
            finally
            {
                if (lockTaken)
                    global::System.Threading.Monitor.Exit(list);
            }
        }


        //Form remplace la méthode Dispose pour nettoyer la liste des composants.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is not null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Remarque : la procédure suivante est requise par le Concepteur Windows Form
        // Elle peut être modifiée en utilisant le Concepteur Windows Form.  
        // Ne la modifiez pas en utilisant l'éditeur de code.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            WebBrowser1 = new global::System.Windows.Forms.WebBrowser();
            MenuStrip1 = new global::System.Windows.Forms.MenuStrip();
            ToolStripMenuItem1 = new global::System.Windows.Forms.ToolStripMenuItem();
            ToolStripTextBox1 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripSeparator2 = new global::System.Windows.Forms.ToolStripSeparator();
            ToolStripTextBox4 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripMenuItem2 = new global::System.Windows.Forms.ToolStripMenuItem();
            ToolStripTextBox2 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox3 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripSeparator1 = new global::System.Windows.Forms.ToolStripSeparator();
            ToolStripTextBox5 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox6 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox7 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox8 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripSeparator6 = new global::System.Windows.Forms.ToolStripSeparator();
            ToolStripTextBox19 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripSeparator7 = new global::System.Windows.Forms.ToolStripSeparator();
            ToolStripTextBox20 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox9 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox10 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox11 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripMenuItem3 = new global::System.Windows.Forms.ToolStripMenuItem();
            ToolStripTextBox12 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox13 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripSeparator4 = new global::System.Windows.Forms.ToolStripSeparator();
            ToolStripTextBox14 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripSeparator5 = new global::System.Windows.Forms.ToolStripSeparator();
            ToolStripTextBox15 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox16 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox17 = new global::System.Windows.Forms.ToolStripTextBox();
            ToolStripTextBox18 = new global::System.Windows.Forms.ToolStripTextBox();
            MenuStrip1.SuspendLayout();
            SuspendLayout();
            // 
            // WebBrowser1
            // 
            WebBrowser1.Dock = global::System.Windows.Forms.DockStyle.Fill;
            WebBrowser1.Location = new System.Drawing.Point(0, 27);
            WebBrowser1.MinimumSize = new System.Drawing.Size(20, 20);
            WebBrowser1.Name = "WebBrowser1";
            WebBrowser1.Size = new System.Drawing.Size(784, 535);
            WebBrowser1.TabIndex = 0;
            WebBrowser1.Url = new global::System.Uri("http://127.0.0.1", global::System.UriKind.Absolute);
            // 
            // MenuStrip1
            // 
            MenuStrip1.Items.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            ToolStripMenuItem1,
            ToolStripMenuItem2,
            ToolStripTextBox9,
            ToolStripTextBox10,
            ToolStripTextBox11,
            ToolStripMenuItem3,
            ToolStripTextBox17,
            ToolStripTextBox18});
            MenuStrip1.Location = new System.Drawing.Point(0, 0);
            MenuStrip1.Name = "MenuStrip1";
            MenuStrip1.Size = new System.Drawing.Size(784, 27);
            MenuStrip1.TabIndex = 1;
            MenuStrip1.Text = "MenuStrip1";
            // 
            // ToolStripMenuItem1
            // 
            ToolStripMenuItem1.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            ToolStripTextBox1,
            ToolStripSeparator2,
            ToolStripTextBox4});
            ToolStripMenuItem1.Name = "ToolStripMenuItem1";
            ToolStripMenuItem1.Size = new System.Drawing.Size(80, 23);
            ToolStripMenuItem1.Text = "Help_Menu";
            // 
            // ToolStripTextBox1
            // 
            ToolStripTextBox1.Name = "ToolStripTextBox1";
            ToolStripTextBox1.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox1.Text = "Locall_Host";
            // 
            // ToolStripSeparator2
            // 
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new System.Drawing.Size(157, 6);
            // 
            // ToolStripTextBox4
            // 
            ToolStripTextBox4.Name = "ToolStripTextBox4";
            ToolStripTextBox4.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox4.Text = "127.0.0.1";
            // 
            // ToolStripMenuItem2
            // 
            ToolStripMenuItem2.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            ToolStripTextBox2,
            ToolStripTextBox3,
            ToolStripSeparator1,
            ToolStripTextBox5,
            ToolStripTextBox6,
            ToolStripTextBox7,
            ToolStripTextBox8,
            ToolStripSeparator6,
            ToolStripTextBox19,
            ToolStripSeparator7,
            ToolStripTextBox20});
            ToolStripMenuItem2.Name = "ToolStripMenuItem2";
            ToolStripMenuItem2.Size = new System.Drawing.Size(45, 23);
            ToolStripMenuItem2.Text = "Price";
            // 
            // ToolStripTextBox2
            // 
            ToolStripTextBox2.Name = "ToolStripTextBox2";
            ToolStripTextBox2.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox2.Text = "1 Originel  0.00 $  ";
            // 
            // ToolStripTextBox3
            // 
            ToolStripTextBox3.Name = "ToolStripTextBox3";
            ToolStripTextBox3.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox3.Text = "1 Copy mor 0.01 $";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new System.Drawing.Size(157, 6);
            // 
            // ToolStripTextBox5
            // 
            ToolStripTextBox5.Name = "ToolStripTextBox5";
            ToolStripTextBox5.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox5.Text = "Sky its limit .";
            // 
            // ToolStripTextBox6
            // 
            ToolStripTextBox6.Name = "ToolStripTextBox6";
            ToolStripTextBox6.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox6.Text = "Banknr:000000000";
            // 
            // ToolStripTextBox7
            // 
            ToolStripTextBox7.Name = "ToolStripTextBox7";
            ToolStripTextBox7.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox7.Text = "Postbank N.V.";
            // 
            // ToolStripTextBox8
            // 
            ToolStripTextBox8.Name = "ToolStripTextBox8";
            ToolStripTextBox8.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox8.Text = "Acount:0000000";
            // 
            // ToolStripSeparator6
            // 
            ToolStripSeparator6.Name = "ToolStripSeparator6";
            ToolStripSeparator6.Size = new System.Drawing.Size(157, 6);
            // 
            // ToolStripTextBox19
            // 
            ToolStripTextBox19.Name = "ToolStripTextBox19";
            ToolStripTextBox19.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox19.Text = "Thank You !";
            // 
            // ToolStripSeparator7
            // 
            ToolStripSeparator7.Name = "ToolStripSeparator7";
            ToolStripSeparator7.Size = new System.Drawing.Size(157, 6);
            // 
            // ToolStripTextBox20
            // 
            ToolStripTextBox20.Name = "ToolStripTextBox20";
            ToolStripTextBox20.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox20.Text = "Originel.zip file";
            // 
            // ToolStripTextBox9
            // 
            ToolStripTextBox9.Name = "ToolStripTextBox9";
            ToolStripTextBox9.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox9.Text = "Explorator";
            // 
            // ToolStripTextBox10
            // 
            ToolStripTextBox10.Name = "ToolStripTextBox10";
            ToolStripTextBox10.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox10.Text = "Net";
            // 
            // ToolStripTextBox11
            // 
            ToolStripTextBox11.Name = "ToolStripTextBox11";
            ToolStripTextBox11.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox11.Text = "World";
            // 
            // ToolStripMenuItem3
            // 
            ToolStripMenuItem3.DropDownItems.AddRange(new global::System.Windows.Forms.ToolStripItem[] {
            ToolStripTextBox12,
            ToolStripTextBox13,
            ToolStripSeparator4,
            ToolStripTextBox14,
            ToolStripSeparator5,
            ToolStripTextBox15,
            ToolStripTextBox16});
            ToolStripMenuItem3.Name = "ToolStripMenuItem3";
            ToolStripMenuItem3.Size = new System.Drawing.Size(91, 23);
            ToolStripMenuItem3.Text = "Adress E-mail";
            // 
            // ToolStripTextBox12
            // 
            ToolStripTextBox12.Name = "ToolStripTextBox12";
            ToolStripTextBox12.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox12.Text = "jandoe7@";
            // 
            // ToolStripTextBox13
            // 
            ToolStripTextBox13.Name = "ToolStripTextBox13";
            ToolStripTextBox13.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox13.Text = "mail.example";
            // 
            // ToolStripSeparator4
            // 
            ToolStripSeparator4.Name = "ToolStripSeparator4";
            ToolStripSeparator4.Size = new System.Drawing.Size(157, 6);
            // 
            // ToolStripTextBox14
            // 
            ToolStripTextBox14.Name = "ToolStripTextBox14";
            ToolStripTextBox14.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox14.Text = "URL-WWW";
            // 
            // ToolStripSeparator5
            // 
            ToolStripSeparator5.Name = "ToolStripSeparator5";
            ToolStripSeparator5.Size = new System.Drawing.Size(157, 6);
            // 
            // ToolStripTextBox15
            // 
            ToolStripTextBox15.Name = "ToolStripTextBox15";
            ToolStripTextBox15.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox15.Text = "jandoe7.";
            // 
            // ToolStripTextBox16
            // 
            ToolStripTextBox16.Name = "ToolStripTextBox16";
            ToolStripTextBox16.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox16.Text = "site.example";
            // 
            // ToolStripTextBox17
            // 
            ToolStripTextBox17.Name = "ToolStripTextBox17";
            ToolStripTextBox17.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox17.Text = "Google +";
            // 
            // ToolStripTextBox18
            // 
            ToolStripTextBox18.Name = "ToolStripTextBox18";
            ToolStripTextBox18.Size = new System.Drawing.Size(100, 23);
            ToolStripTextBox18.Text = "Facebook";
            // 
            // Form1
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new System.Drawing.Size(784, 562);
            Controls.Add(WebBrowser1);
            Controls.Add(MenuStrip1);
            MainMenuStrip = MenuStrip1;
            MaximumSize = new System.Drawing.Size(800, 600);
            MinimumSize = new System.Drawing.Size(800, 600);
            Name = "Form1";
            Text = "Jan_Doe_Netserwer";
            MenuStrip1.ResumeLayout(false);
            MenuStrip1.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
            
        }

        internal virtual global::System.Windows.Forms.WebBrowser WebBrowser1 { get; set; }

        internal virtual global::System.Windows.Forms.MenuStrip MenuStrip1 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem ToolStripMenuItem1 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox1 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem ToolStripMenuItem2 { get; set; }

        private global::System.Windows.Forms.ToolStripTextBox _ToolStripTextBox2;

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ToolStripTextBox2;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_ToolStripTextBox2 != null)
                {
                    _ToolStripTextBox2.Click -= ToolStripTextBox2_Click;
                }

                _ToolStripTextBox2 = value;
                if (_ToolStripTextBox2 != null)
                {
                    _ToolStripTextBox2.Click += ToolStripTextBox2_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox3 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator1 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox5 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox6 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox7 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox8 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator2 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox4 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox9 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox10 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox11 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripMenuItem ToolStripMenuItem3 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox12 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox13 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator4 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox14 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator5 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox15 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox16 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox17 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox18 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator6 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox19 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripSeparator ToolStripSeparator7 { get; set; }

        internal virtual global::System.Windows.Forms.ToolStripTextBox ToolStripTextBox20 { get; set; }
    }
}
