// Stand-in for TheArtOfDev.HtmlRenderer.WinForms.HtmlRender (not served): wkhtmltoimage renders
// the HTML to a PNG image.
using System.Drawing;
using System.IO;

namespace TheArtOfDev.HtmlRenderer.WinForms
{
    public static class HtmlRender
    {
        /// <summary>
        /// Renders the HTML to an image; a width or height of zero lets that side follow the content.
        /// </summary>
        public static Image RenderToImage(string html, int maxWidth = 0, int maxHeight = 0)
        {
            string options = "-f png" + (maxWidth > 0 ? " --width " + maxWidth : "") + (maxHeight > 0 ? " --height " + maxHeight : "");
            byte[] png = WkhtmlTool.Render("wkhtmltoimage", html, options, ".png");
            return Image.FromStream(new MemoryStream(png));
        }
    }
}
