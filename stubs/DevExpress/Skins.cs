// Stand-in for DevExpress.Skins (see README.md, Stand-ins): skins are not rebuilt; every skin
// answers with one plain palette, drawn into the element images the code samples.
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Reflection;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.Skins
{
    /// <summary>Notes the assemblies that bring skins.</summary>
    public class SkinManager
    {
        public static SkinManager Default { get; } = new SkinManager();
        public List<Assembly> RegisteredAssemblies { get; } = new List<Assembly>();
        public void RegisterAssembly(Assembly assembly)
        {
            // Only records the assembly; no skins are loaded from it, whereas DevExpress makes the
            // skins in a registered assembly available by name.
            if (!RegisteredAssemblies.Contains(assembly)) RegisteredAssemblies.Add(assembly);
        }
    }

    public class SkinBorder
    {
        public Color All { get; set; }
    }

    public class SkinImage
    {
        readonly ImageCollection images = new ImageCollection();
        internal SkinImage(Image image) { images.Images.Add(image); }
        public ImageCollection GetImages() => images;
    }

    public class SkinElement
    {
        internal SkinElement(string name, Color top, Color bottom, Color border)
        {
            Name = name;
            Border = new SkinBorder { All = border };
            var bm = new Bitmap(16, 20);
            using (var g = Graphics.FromImage(bm))
            using (var b = new LinearGradientBrush(new Rectangle(0, 0, 16, 20), top, bottom, LinearGradientMode.Vertical))
                g.FillRectangle(b, 0, 0, 16, 20);
            Image = new SkinImage(bm);
        }
        public string Name { get; }
        public SkinImage Image { get; }
        public SkinBorder Border { get; }
    }

    /// <summary>Named colours of a skin; a system colour name gives that colour.</summary>
    public class SkinColors
    {
        /// <summary>
        /// Every skin answers with the same colour for a name, the system colour of that name,
        /// while DevExpress skins hold colours of their own.
        /// </summary>
        public Color this[string name] => Color.FromName(name);
    }

    public class Skin
    {
        readonly Dictionary<string, SkinElement> elements = new Dictionary<string, SkinElement>();
        internal Skin(string name) { Name = name; }
        public string Name { get; }
        public SkinColors Colors { get; } = new SkinColors();

        public SkinElement this[string elementName]
        {
            get
            {
                if (!elements.TryGetValue(elementName, out var e))
                    elements[elementName] = e = elementName == CommonSkins.SkinGroupPanelCaptionRight
                        ? new SkinElement(elementName, Color.FromArgb(128, 148, 180), Color.FromArgb(128, 148, 180), Color.FromArgb(128, 148, 180))
                        : new SkinElement(elementName, Color.FromArgb(240, 244, 250), Color.FromArgb(200, 212, 230), Color.FromArgb(160, 170, 190));
                return e;
            }
        }
    }

    public static class CommonSkins
    {
        public const string SkinGroupPanelCaptionTop = "GroupPanelCaptionTop";
        public const string SkinGroupPanelCaptionRight = "GroupPanelCaptionRight";
        public const string SkinTextBorder = "TextBorder";
        static readonly Dictionary<string, Skin> skins = new Dictionary<string, Skin>();

        public static Skin GetSkin(UserLookAndFeel lookAndFeel)
        {
            string name = (lookAndFeel ?? UserLookAndFeel.Default).ActiveSkinName ?? "";
            if (!skins.TryGetValue(name, out var s)) skins[name] = s = new Skin(name);
            return s;
        }
    }
}
