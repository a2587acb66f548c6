using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

// The Microsoft.VisualBasic.CompilerServices namespace requires a reference outside of the standard framework libraries.
// For a no-reference alternative, use System.Runtime.CompilerServices instead.
using Microsoft.VisualBasic.CompilerServices;

namespace プロジェクト例_着陸_
{
    [DesignerGenerated()]
    public partial class ScreenForm : Form
    {
        // Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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

        // Windows フォーム デザイナで必要です。
        private System.ComponentModel.IContainer components;

        // メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
        // Windows フォーム デザイナを使用して変更できます。  
        // コード エディタを使って変更しないでください。
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(ScreenForm));
            this.MotionTimer = new System.Windows.Forms.Timer(this.components);
            this.ShipPicBox = new System.Windows.Forms.PictureBox();
            this.EngineButton = new System.Windows.Forms.Button();
            this.Button1 = new System.Windows.Forms.Button();
            this.StartButton = new System.Windows.Forms.Button();
            this.StatusLabel = new System.Windows.Forms.Label();
            ((System.ComponentModel.ISupportInitialize)this.ShipPicBox).BeginInit();
            this.SuspendLayout();
            // 
            // ShipPicBox
            // 
            this.ShipPicBox.BackColor = System.Drawing.Color.Transparent;
            this.ShipPicBox.Image = プロジェクト例_着陸_.My.Resources.Resources.着陸船;
            this.ShipPicBox.Location = new System.Drawing.Point(50, 41);
            this.ShipPicBox.Name = "ShipPicBox";
            this.ShipPicBox.Size = new System.Drawing.Size(64, 64);
            this.ShipPicBox.TabIndex = 0;
            this.ShipPicBox.TabStop = false;
            // 
            // MotionTimer
            // 
            this.MotionTimer.Interval = 10;
            // 
            // EngineButton
            // 
            this.EngineButton.Location = new System.Drawing.Point(186, 205);
            this.EngineButton.Name = "EngineButton";
            this.EngineButton.Size = new System.Drawing.Size(75, 44);
            this.EngineButton.TabIndex = 1;
            this.EngineButton.Text = "点火";
            this.EngineButton.UseVisualStyleBackColor = true;
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(50, 138);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(8, 8);
            this.Button1.TabIndex = 2;
            this.Button1.UseVisualStyleBackColor = true;
            // 
            // StartButton
            // 
            this.StartButton.Location = new System.Drawing.Point(186, 176);
            this.StartButton.Name = "StartButton";
            this.StartButton.Size = new System.Drawing.Size(75, 23);
            this.StartButton.TabIndex = 4;
            this.StartButton.Text = "スタート";
            this.StartButton.UseVisualStyleBackColor = true;
            // 
            // StatusLabel
            // 
            this.StatusLabel.AutoSize = true;
            this.StatusLabel.Location = new System.Drawing.Point(184, 147);
            this.StatusLabel.Name = "StatusLabel";
            this.StatusLabel.Size = new System.Drawing.Size(31, 12);
            this.StatusLabel.TabIndex = 5;
            this.StatusLabel.Text = "スコア";
            // 
            // ScreenForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackgroundImage = プロジェクト例_着陸_.My.Resources.Resources.宇宙;
            this.ClientSize = new System.Drawing.Size(273, 261);
            this.Controls.Add(this.StatusLabel);
            this.Controls.Add(this.StartButton);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.EngineButton);
            this.Controls.Add(this.ShipPicBox);
            this.Name = "ScreenForm";
            this.Text = resources.GetString("$this.Text");
            ((System.ComponentModel.ISupportInitialize)this.ShipPicBox).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private Timer _MotionTimer;

        internal virtual Timer MotionTimer
        {
            [DebuggerNonUserCode()]
            get
            {
                return _MotionTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_MotionTimer != null)
                    _MotionTimer.Tick -= ShipMotion_Tick;
                _MotionTimer = value;
                if (_MotionTimer != null)
                    _MotionTimer.Tick += ShipMotion_Tick;
            }
        }

        private PictureBox _ShipPicBox;

        internal virtual PictureBox ShipPicBox
        {
            [DebuggerNonUserCode()]
            get
            {
                return _ShipPicBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _ShipPicBox = value;
            }
        }

        private Button _EngineButton;

        internal virtual Button EngineButton
        {
            [DebuggerNonUserCode()]
            get
            {
                return _EngineButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_EngineButton != null)
                {
                    _EngineButton.MouseDown -= EngineButton_MouseDown;
                    _EngineButton.MouseUp -= EngineButton_MouseUp;
                }

                _EngineButton = value;
                if (_EngineButton != null)
                {
                    _EngineButton.MouseDown += EngineButton_MouseDown;
                    _EngineButton.MouseUp += EngineButton_MouseUp;
                }
            }
        }

        private Button _Button1;

        internal virtual Button Button1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Button1 = value;
            }
        }

        private Button _StartButton;

        internal virtual Button StartButton
        {
            [DebuggerNonUserCode()]
            get
            {
                return _StartButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_StartButton != null)
                    _StartButton.Click -= StartButton_Click;
                _StartButton = value;
                if (_StartButton != null)
                    _StartButton.Click += StartButton_Click;
            }
        }

        private Label _StatusLabel;

        internal virtual Label StatusLabel
        {
            [DebuggerNonUserCode()]
            get
            {
                return _StatusLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                if (_StatusLabel != null)
                    _StatusLabel.Click -= StatusLabel_Click;
                _StatusLabel = value;
                if (_StatusLabel != null)
                    _StatusLabel.Click += StatusLabel_Click;
            }
        }
    }
}
