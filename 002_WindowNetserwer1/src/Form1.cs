/*
 * Launches Originel.exe minimized with focus when the ToolStripTextBox2 menu entry is clicked.
 */
using System;

namespace WindowNetserwer1
{
    public partial class Form1
    {
        /// <summary>
        /// The ToolStripTextBox2 property setter attaches this handler, so it follows whichever box
        /// is assigned there.
        /// </summary>
        private void ToolStripTextBox2_Click(object sender, System.EventArgs e)
        {
            Microsoft.VisualBasic.Interaction.Shell("Originel.exe", Microsoft.VisualBasic.AppWinStyle.MinimizedFocus);
        }
    }
}
