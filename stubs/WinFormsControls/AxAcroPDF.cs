// Stand-in for the Adobe PDF reader ActiveX control (AxAcroPDFLib.AxAcroPDF) of frmPDFViewer: a
// plain control that shows the file it is given, its first page rendered by poppler's pdftoppm,
// or the file's name when no page image can be made.
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace AxAcroPDFLib
{
    public class AxAcroPDF : Control, ISupportInitialize
    {
        private readonly PictureBox page = new PictureBox { Dock = DockStyle.Fill, SizeMode = PictureBoxSizeMode.Zoom };
        private readonly Label fileName = new Label { Dock = DockStyle.Top, AutoSize = false, Height = 20 };

        public AxAcroPDF()
        {
            Controls.Add(page);
            Controls.Add(fileName);
        }

        /// <summary>Saved state of the ActiveX control; the stand-in keeps none.</summary>
        public AxHost.State OcxState { get; set; }

        public void BeginInit() { }

        public void EndInit() { }

        /// <summary>Shows the file: its name above, its first page below. False when no page could be rendered.</summary>
        public bool LoadFile(string fileName)
        {
            this.fileName.Text = Path.GetFileName(fileName);
            Text = fileName;
            page.Image = RenderFirstPage(fileName);
            return page.Image != null;
        }

        private static Image RenderFirstPage(string pdf)
        {
            string outBase = Path.Combine(Path.GetTempPath(), "axacropdf_" + Guid.NewGuid().ToString("N"));
            try
            {
                ProcessStartInfo psi = new ProcessStartInfo("pdftoppm", "-png -f 1 -l 1 -r 72 -singlefile \"" + pdf + "\" \"" + outBase + "\"")
                {
                    UseShellExecute = false,
                    CreateNoWindow = true,
                    RedirectStandardError = true
                };
                using (Process p = Process.Start(psi))
                {
                    p.StandardError.ReadToEnd();
                    p.WaitForExit();
                }
                if (!File.Exists(outBase + ".png")) return null;
                return new Bitmap(new MemoryStream(File.ReadAllBytes(outBase + ".png")));
            }
            catch (Exception)
            {
                return null;
            }
            finally
            {
                if (File.Exists(outBase + ".png")) File.Delete(outBase + ".png");
            }
        }
    }
}
