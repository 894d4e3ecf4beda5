// Stand-in for the DevExpress WinForms suite (commercial, not served here): skins, bonus skins and
// the image library. Skin calls only keep their values; library images are blank placeholders.
using System.Collections.Generic;
using System.Drawing;
using DevExpress.LookAndFeel;

namespace DevExpress.Skins
{
    public static class SkinManager
    {
        public static void EnableFormSkins() { }
    }

    public class SkinColor
    {
        public Color SolidImageCenterColor { get; set; }
    }

    public class SkinElement
    {
        public SkinColor Color { get; } = new SkinColor();
    }

    /// <summary>A skin's elements by name; asking twice for a name gives the same element.</summary>
    public class Skin
    {
        readonly Dictionary<string, SkinElement> elements = new Dictionary<string, SkinElement>();

        public SkinElement this[string name]
        {
            get
            {
                if (!elements.TryGetValue(name, out var element)) elements[name] = element = new SkinElement();
                return element;
            }
        }
    }

    public static class EditorsSkins
    {
        static readonly Skin skin = new Skin();
        public static Skin GetSkin(UserLookAndFeel lookAndFeel) => skin;
    }
}

namespace DevExpress.UserSkins
{
    public static class BonusSkins
    {
        public static void Register() { }
    }
}

namespace DevExpress.Images
{
    /// <summary>The image library: each name gives a blank, transparent 32x32 image.</summary>
    public class ImageResourceCache
    {
        readonly Dictionary<string, Image> images = new Dictionary<string, Image>();

        public static ImageResourceCache Default { get; } = new ImageResourceCache();

        public Image GetImage(string name)
        {
            lock (images)
            {
                if (!images.TryGetValue(name, out var image)) images[name] = image = new Bitmap(32, 32);
                return image;
            }
        }
    }
}
