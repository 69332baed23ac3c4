/*
 * A dialog window whose OK and Cancel buttons set the matching DialogResult and then close it, so
 * whoever opens it as a dialog can read that result back.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using VelerSoftware.WizardLib;

namespace Project1
{
    [DesignerGenerated()]
    public class AeroBox1 : AeroWindowsForm
    {

        public AeroBox1()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Applies size, font and icon between SuspendLayout and ResumeLayout, then subscribes the
        /// load handler and both button handlers.
        /// </summary>
        public void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Fenêtre1));
            this.SuspendLayout();
            // Me
            this.ClientSize = new Size(284, 262);
            this.Font = new Font("Microsoft Sans Serif", 8.25f);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "Fenêtre1";
            this.Text = "Fenêtre1";
            this.ResumeLayout(false);

            this.Load += Form_Load;
            this.OnOKButtonClicked += AeroBox1_OnOKButtonClicked;
            this.OnCancelButtonClicked += AeroBox1_OnCancelButtonClicked;

        }

        public void Form_Load(object sender, EventArgs e)
        {
        }

        public void AeroBox1_OnOKButtonClicked(object sender, EventArgs e)
        {
            // The result is set before Close so it is already in place when the form closes.
            this.DialogResult = DialogResult.OK;
            this.Close();
        }

        public void AeroBox1_OnCancelButtonClicked(object sender, EventArgs e)
        {
            this.DialogResult = DialogResult.Cancel;
            this.Close();
        }

    }
}
