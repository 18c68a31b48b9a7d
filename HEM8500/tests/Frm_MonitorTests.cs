/*
 * Opens the monitor form and checks its control tree: the total number of nested controls, the
 * parents of key controls, one group box caption, the images on the buttons and pictures, and the
 * timer interval. Any layout change that adds, removes or moves a control changes these
 * expectations.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace HEM8500.Tests
{
    public class Frm_MonitorTests
    {
        /// <summary>
        /// Counts every descendant but not parent itself. For a form holding one panel with two
        /// labels, the panel gives 1 + 2, so the result is 3.
        /// </summary>
        static int CountControls(Control parent) =>
            parent.Controls.Cast<Control>().Sum(c => 1 + CountControls(c));

        [Fact]
        public void TheMonitorWindowOpensWithItsLayoutAndImages()
        {
            using (var form = new Frm_Monitor())
            {
                // Show creates the window. DoEvents processes the pending messages so the form is
                // visible before the asserts run.
                form.Show();
                Application.DoEvents();

                Assert.True(form.Visible);
                // Every control the designer creates but the timer, each in its place.
                Assert.Equal(147, CountControls(form));
                Assert.Same(form, form.Panel1.Parent);
                Assert.Same(form.Panel1, form.GroupBox17.Parent);
                Assert.Same(form.Panel3, form.Button1.Parent);
                Assert.Same(form.GroupBox17, form.PictureBox11.Parent);
                Assert.Equal("传感器信息", form.GroupBox1.Text);
                foreach (var button in new[] { form.Button1, form.Button2, form.Button3 })
                    Assert.NotNull(button.BackgroundImage);
                // Passing true makes the search reach nested controls. Indexing with [0] throws if
                // no control has that name.
                foreach (var picture in form.Controls.Find("GroupBox17", true)[0].Controls.OfType<PictureBox>())
                    Assert.NotNull(picture.Image);
                Assert.Equal(300, form.Timer1.Interval);
            }
        }
    }
}
