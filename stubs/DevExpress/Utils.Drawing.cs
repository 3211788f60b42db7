// Stand-in for DevExpress.Utils.Drawing and the other DevExpress.Utils namespaces the code imports
// (see README.md, Stand-ins): GraphicsCache draws through a Graphics.
using System.Drawing;

namespace DevExpress.Utils.Drawing
{
    /// <summary>The drawing surface custom-draw events hand to their handlers.</summary>
    public class GraphicsCache
    {
        public GraphicsCache(Graphics graphics) { Graphics = graphics; }
        public Graphics Graphics { get; }
        public void DrawString(string text, Font font, Brush brush, Rectangle bounds, StringFormat format) =>
            Graphics.DrawString(text, font, brush, bounds, format);
        public void DrawRectangle(Pen pen, Rectangle r) => Graphics.DrawRectangle(pen, r);
        public void FillRectangle(Brush brush, Rectangle r) => Graphics.FillRectangle(brush, r);
    }
}

// Imported by the forms with nothing used from them.
namespace DevExpress.Utils.Menu { internal static class Namespace { } }
namespace DevExpress.Utils.Frames { internal static class Namespace { } }
namespace DevExpress.Utils.Taskbar { internal static class Namespace { } }
namespace DevExpress.Utils.Design { internal static class Namespace { } }
namespace DevExpress.Utils.Controls { internal static class Namespace { } }
