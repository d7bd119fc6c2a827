/*
 * Tests the main window: its title, the text boxes under the Price menu in order, and a browser
 * docked to fill the form. A second test then checks that clicking the first Price entry starts at
 * least one new process.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace WindowNetserwer1.Tests
{
    public class Form1Tests
    {
        // The folder that the build leaves all the programs in.
        static readonly string Programs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "bin"));

        /// <summary>
        /// Single throws unless exactly one top-level menu item has this text, so a renamed or
        /// duplicated entry fails the test.
        /// </summary>
        static ToolStripMenuItem Menu(Form form, string text) =>
            form.MainMenuStrip.Items.OfType<ToolStripMenuItem>().Single(m => m.Text == text);

        [Fact]
        public void WindowHasMenuBarWithPriceEntriesAndBrowser()
        {
            using (var form = new Form1())
            {
                Assert.Equal("Jan_Doe_Netserwer", form.Text);
                Assert.Equal(new[] { "1 Originel  0.00 $  ", "1 Copy mor 0.01 $", "Sky its limit .", "Banknr:000000000", "Postbank N.V.", "Acount:0000000", "Thank You !", "Originel.zip file" },
                             Menu(form, "Price").DropDownItems.OfType<ToolStripTextBox>().Select(t => t.Text));
                Assert.Equal(DockStyle.Fill, form.Controls.OfType<WebBrowser>().Single().Dock);
            }
        }

        [Fact]
        public void PriceOriginelStartsOriginel()
        {
            // The click below runs with the build's program folder as the working directory.
            Environment.CurrentDirectory = Programs;
            using (var form = new Form1())
            {
                form.Show();
                // Comparing process IDs from before and after the click finds what the click
                // started, though any unrelated process started meanwhile also counts.
                var before = Process.GetProcesses().Select(p => p.Id).ToList();
                Menu(form, "Price").DropDownItems[0].PerformClick();
                var started = Process.GetProcesses().Where(p => !before.Contains(p.Id)).ToList();
                Assert.NotEmpty(started);
                // Ends the new processes so they don't outlive the test.
                started.ForEach(p => p.Kill());
            }
        }
    }
}
