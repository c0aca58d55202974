/*
 * About dialog that lays out its version and author labels, and closes when its single button is
 * pressed.
 */
using System;
using System.Windows.Forms;

namespace ブラウザーの痕跡削除
{
    public partial class AboutForm : Form
    {
        public AboutForm()
        {
            InitializeComponent();
        }
        
        /// <summary>
        /// Wired to Button1's Click by the designer's property setter; Escape also reaches this
        /// button as CancelButton.
        /// </summary>
        private void Button1_Click(object sender, EventArgs e)
        {
            this.Close();
        }
    }
}
