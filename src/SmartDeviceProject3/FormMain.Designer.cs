namespace SmartDeviceProject3
{
    partial class FormMain
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.mainMenu1 = new System.Windows.Forms.MainMenu();
            this.Normal = new System.Windows.Forms.Button();
            this.BtnHighPitch = new System.Windows.Forms.Button();
            this.Deep = new System.Windows.Forms.Button();
            this.Wet = new System.Windows.Forms.Button();
            this.Cheesy = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // Normal
            // 
            this.Normal.Location = new System.Drawing.Point(6, 12);
            this.Normal.Name = "Normal";
            this.Normal.Size = new System.Drawing.Size(223, 45);
            this.Normal.TabIndex = 0;
            this.Normal.Text = "Normal";
            this.Normal.Click += new System.EventHandler(this.Normal_Click);
            // 
            // BtnHighPitch
            // 
            this.BtnHighPitch.Location = new System.Drawing.Point(6, 63);
            this.BtnHighPitch.Name = "BtnHighPitch";
            this.BtnHighPitch.Size = new System.Drawing.Size(223, 45);
            this.BtnHighPitch.TabIndex = 1;
            this.BtnHighPitch.Text = "High Pitch";
            this.BtnHighPitch.Click += new System.EventHandler(this.BtnHighPitch_Click);
            // 
            // Deep
            // 
            this.Deep.Location = new System.Drawing.Point(6, 114);
            this.Deep.Name = "Deep";
            this.Deep.Size = new System.Drawing.Size(223, 45);
            this.Deep.TabIndex = 2;
            this.Deep.Text = "Deep";
            this.Deep.Click += new System.EventHandler(this.Deep_Click);
            // 
            // Wet
            // 
            this.Wet.Location = new System.Drawing.Point(6, 165);
            this.Wet.Name = "Wet";
            this.Wet.Size = new System.Drawing.Size(223, 45);
            this.Wet.TabIndex = 3;
            this.Wet.Text = "Wet";
            this.Wet.Click += new System.EventHandler(this.Wet_Click);
            // 
            // Cheesy
            // 
            this.Cheesy.Location = new System.Drawing.Point(6, 216);
            this.Cheesy.Name = "Cheesy";
            this.Cheesy.Size = new System.Drawing.Size(223, 45);
            this.Cheesy.TabIndex = 4;
            this.Cheesy.Text = "Cheesy";
            this.Cheesy.Click += new System.EventHandler(this.Cheesy_Click);
            // 
            // FormMain
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.AutoScroll = true;
            this.ClientSize = new System.Drawing.Size(240, 268);
            this.Controls.Add(this.Cheesy);
            this.Controls.Add(this.Wet);
            this.Controls.Add(this.Deep);
            this.Controls.Add(this.BtnHighPitch);
            this.Controls.Add(this.Normal);
            this.Menu = this.mainMenu1;
            this.Name = "FormMain";
            this.Text = "Fart Machine";
            this.ResumeLayout(false);

        }

        #endregion

        private System.Windows.Forms.MainMenu mainMenu1;
        private System.Windows.Forms.Button Normal;
        private System.Windows.Forms.Button BtnHighPitch;
        private System.Windows.Forms.Button Deep;
        private System.Windows.Forms.Button Wet;
        private System.Windows.Forms.Button Cheesy;
    }
}
