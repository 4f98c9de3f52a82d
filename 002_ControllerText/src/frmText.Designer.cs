using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Controller_Text
{
    [DesignerGenerated()]
    public partial class frmText : Form
    {
        public frmText()
        {
            Load += new EventHandler(frmText_Load);
            InitializeComponent();
        }

        //フォームがアンロードされるときにコンポーネント一覧に後始末を実行させるために
        //dispose をオーバーライドします。
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        //Windows フォーム デザイナで必要です。
        private IContainer components;

        //メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        //Windows フォーム デザイナを使って変更できます。  
        //コード エディタを使って変更しないでください。
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            Timer1 = new Timer(components);
            TextBox1 = new TextBox();
            TextBox2 = new TextBox();
            Timer2 = new Timer(components);
            SuspendLayout();
            // 
            // Timer1
            // 
            Timer1.Interval = 2000;
            // 
            // TextBox1
            // 
            TextBox1.Font = new Font("Arial", 9.0F, FontStyle.Bold, GraphicsUnit.Point, 0);
            TextBox1.Location = new Point(4, 5);
            TextBox1.Margin = new Padding(3, 4, 3, 4);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new Size(156, 21);
            TextBox1.TabIndex = 290;
            TextBox1.TextAlign = HorizontalAlignment.Center;
            // 
            // TextBox2
            // 
            TextBox2.Location = new Point(4, 27);
            TextBox2.Multiline = true;
            TextBox2.Name = "TextBox2";
            TextBox2.Size = new Size(363, 49);
            TextBox2.TabIndex = 291;
            // 
            // Timer2
            // 
            Timer2.Interval = 50;
            // 
            // frmText
            // 
            AutoScaleDimensions = new SizeF(6.0F, 12.0F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(373, 79);
            Controls.Add(TextBox2);
            Controls.Add(TextBox1);
            Name = "frmText";
            Text = "Controller Text Down Load";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual Timer Timer1
        {
            get
            {
                return _Timer1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(Timer1_Tick);
                if (_Timer1 != null)
                {
                    _Timer1.Tick -= eventHandler;
                }

                _Timer1 = value;
                if (_Timer1 != null)
                {
                    _Timer1.Tick += eventHandler;
                }
            }
        }

        private Timer _Timer1;

        internal virtual TextBox TextBox1
        {
            get
            {
                return _TextBox1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox1 = value;
            }
        }

        private TextBox _TextBox1;

        internal virtual TextBox TextBox2
        {
            get
            {
                return _TextBox2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox2 = value;
            }
        }

        private TextBox _TextBox2;

        internal virtual Timer Timer2
        {
            get
            {
                return _Timer2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(Timer2_Tick);
                if (_Timer2 != null)
                {
                    _Timer2.Tick -= eventHandler;
                }

                _Timer2 = value;
                if (_Timer2 != null)
                {
                    _Timer2.Tick += eventHandler;
                }
            }
        }

        private Timer _Timer2;
    }
}
