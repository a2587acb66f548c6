/*
 * Runs a landing game on the form. StartButton_Click places the ship at the top and starts
 * MotionTimer. Each tick then adds Descend to Speed and moves the ship, while holding EngineButton
 * subtracts Ascend. On reaching the bottom the timer stops, and the result is either the tick
 * count as score or a failure with an explosion image.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace プロジェクト例_着陸_
{
    public partial class ScreenForm : Form
    {
        /// <summary>
        /// Load is hooked so Screen_Load sets Descend, Ascend and Hold before the first Start.
        /// </summary>
        public ScreenForm()
        {
            Load += Screen_Load;
            InitializeComponent();
        }

        float Altitude;
        float Speed;
        float Descend;
        float Ascend;
        float Hold;
        bool EngineOn;
        int Score;

        private void Screen_Load(object sender, EventArgs e)
        {
            Descend = 0.03f;
            Ascend = 0.08f;
            Hold = 0.6f;
        }

        private void StartButton_Click(object sender, EventArgs e)
        {
            ShipPicBox.Image = プロジェクト例_着陸_.My.Resources.Resources.着陸船;
            ShipPicBox.Top = 0;
            // Altitude is the ship's bottom edge in client pixels, so Top 0 means Altitude equals
            // the picture height.
            Altitude = ShipPicBox.Height;
            Speed = 0.0f;
            Score = 0;
            EngineOn = false;
            StatusLabel.Text = "スコア";
            MotionTimer.Start();
        }

        private void ShipMotion_Tick(object sender, EventArgs e)
        {
            Score += 1;
            Speed = Speed + Descend;
            Altitude = Altitude + Speed;
            // Thrust is subtracted after moving, so it only affects the next tick's step.
            if (EngineOn)
                Speed = Speed - Ascend;
            if (Altitude >= this.ClientSize.Height)
            {
                MotionTimer.Stop();
                // Speed is pixels per tick, so landing succeeds only below 0.6 pixels per tick.
                if (Speed < Hold)
                {
                    StatusLabel.Text = Score.ToString();
                }
                else
                {
                    StatusLabel.Text = "失敗";
                    ShipPicBox.Image = プロジェクト例_着陸_.My.Resources.Resources.爆発;
                }

                // Clamping keeps the ship resting exactly on the bottom edge.
                Altitude = this.ClientSize.Height;
            }
            ShipPicBox.Top = (int)Math.Round(Altitude - ShipPicBox.Height);
        }

        private void EngineButton_MouseDown(object sender, MouseEventArgs e)
        {
            EngineOn = true;
        }

        private void EngineButton_MouseUp(object sender, MouseEventArgs e)
        {
            EngineOn = false;
        }

        private void StatusLabel_Click(object sender, EventArgs e)
        {
        }
    }
}
