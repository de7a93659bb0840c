/*
 * These xUnit tests drive the ePDF main form in-process. Start sets the command line through
 * reflection, invokes OnCreateMainForm on the cached MyProject.Application, shows the form that
 * results and pumps messages. MakePdf writes a two-page PDF with PdfPig for the file-opening test.
 * The tests check the title, Tag, page count and text, page navigation, context-menu rotation, and
 * the help button's About dialog. Parallel runs are disabled, because every test goes through the
 * one cached MyApplication and its UI thread.
 */
using System;
using System.Collections.ObjectModel;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using dalsaTra;
using ePDF.My;
using Microsoft.VisualBasic.ApplicationServices;
using Telerik.WinControls.UI;
using UglyToad.PdfPig.Fonts.Standard14Fonts;
using UglyToad.PdfPig.Writer;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace ePDF.Tests
{
    public class ePDFTests
    {
        // Shows the main form the way the program's MyApplication makes it, with these command-line arguments.
        private static global::ePDF.ePDF Start(params string[] args)
        {
            const BindingFlags hidden = BindingFlags.NonPublic | BindingFlags.Instance;
            MyApplication app = MyProject.Application;
            // InternalCommandLine is set first, so anything OnCreateMainForm reads from the
            // command line sees these arguments and not the test runner's.
            typeof(ConsoleApplicationBase).GetProperty("InternalCommandLine", hidden).SetValue(app, new ReadOnlyCollection<string>(args));
            typeof(MyApplication).GetMethod("OnCreateMainForm", hidden).Invoke(app, null);
            var form = (global::ePDF.ePDF)typeof(WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app);
            form.Show();
            // Pumping messages once lets the handlers queued by Show run before any assertion
            // reads the form.
            Application.DoEvents();
            return form;
        }

        // A 2-page PDF with one known word on each page.
        private static string MakePdf()
        {
            var builder = new PdfDocumentBuilder();
            var font = builder.AddStandard14Font(Standard14Font.Helvetica);
            builder.AddPage(595, 842).AddText("AlphaPage", 14, new UglyToad.PdfPig.Core.PdfPoint(50, 700), font);
            builder.AddPage(595, 842).AddText("BravoPage", 14, new UglyToad.PdfPig.Core.PdfPoint(50, 700), font);
            // The fixed file name is what the title assertion expects: "ePDF Sample" without the
            // extension.
            string path = Path.Combine(Path.GetTempPath(), "ePDF Sample.pdf");
            File.WriteAllBytes(path, builder.Build());
            return path;
        }

        [Fact]
        public void StartsWithoutAFile()
        {
            var form = Start();
            Assert.Equal("ePDF By dalsaTra", form.Text);
            // With no file argument, Tag holds an empty string, not null.
            Assert.Equal("", form.Tag);
            Assert.Equal(0, form.ePDFViewer.PageCount);
            form.Close();
        }

        [Fact]
        public void StartsWithAPdfAndPagesThroughIt()
        {
            string path = MakePdf();
            var form = Start(path);
            Assert.Equal("ePDF By dalsaTra - ePDF Sample", form.Text);
            Assert.Equal(path, form.Tag);
            Assert.Equal(2, form.ePDFViewer.PageCount);
            Assert.Contains("AlphaPage", form.ePDFViewer.Text);
            // The navigator button is looked up by its item name, and clicking it should move from
            // page 1 to page 2.
            form.ePDFViewerNavigator.Items["NextPageButton"].PerformClick();
            Assert.Equal(2, form.ePDFViewer.CurrentPageNumber);
            Assert.Contains("BravoPage", form.ePDFViewer.Text);
            form.Close();
            File.Delete(path);
        }

        [Fact]
        public void ContextMenuRotatesTheViewer()
        {
            var form = Start();
            ContextMenuStrip menu = form.ePDFViewer.ContextMenuStrip;
            Assert.NotNull(menu);
            // The list ends on Degrees0, so the viewer is back at its starting rotation when the
            // loop finishes.
            foreach (var angle in new[] { RotationAngle.Degrees90, RotationAngle.Degrees180, RotationAngle.Degrees270, RotationAngle.Degrees0 })
            {
                menu.Show(form.ePDFViewer, 20, 20);
                // Substring(7) drops the seven letters of "Degrees", so Degrees90 gives the item
                // name "ePRotate90".
                menu.Items["ePRotate" + angle.ToString().Substring(7)].PerformClick();
                menu.Close();
                Assert.Equal(angle, form.ePDFViewer.RotationAngle);
            }
            form.Close();
        }

        [Fact]
        public void HelpButtonShowsAboutAndEnablesTheWindowAfter()
        {
            var form = Start();
            bool aboutShown = false;
            // A Windows Forms timer ticks through the message loop, so it still fires while the
            // click below is running a dialog's loop, and it closes the About form there.
            var timer = new Timer { Interval = 300 };
            timer.Tick += (s, e) =>
            {
                var about = Application.OpenForms.Cast<Form>().OfType<dalsaTraAbout>().FirstOrDefault();
                if (about != null)
                {
                    timer.Stop();
                    aboutShown = true;
                    about.Close();
                }
            };
            timer.Start();
            form.FormElement.TitleBar.HelpButton.PerformClick();
            timer.Stop();
            Assert.True(aboutShown);
            // After About closes, the main window must be enabled again.
            Assert.True(form.Enabled);
            form.Close();
        }
    }
}
