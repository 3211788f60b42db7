// Stand-in for DevExpress.Utils image collections (see README.md, Stand-ins): a component holding
// a list of images, filled by the designer from a .resx ImageStream entry.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    /// <summary>
    /// The images of an ImageCollection as a .resx stores them: a serializable list of bitmaps.
    /// </summary>
    [Serializable]
    public class ImageCollectionStreamer
    {
        readonly Image[] images;
        public ImageCollectionStreamer(params Image[] images) { this.images = images ?? new Image[0]; }
        public Image[] Images => images;
    }

    /// <summary>The images of an ImageCollection, by index or by key.</summary>
    public class ImageCollectionImages : List<Image>
    {
        readonly List<string> keys = new List<string>();

        public void SetKeyName(int index, string key)
        {
            while (keys.Count <= index) keys.Add("");
            keys[index] = key;
        }

        public Image this[string key]
        {
            get { int i = keys.IndexOf(key); return i >= 0 && i < Count ? this[i] : null; }
        }
    }

    public class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }

        public ImageCollectionImages Images { get; } = new ImageCollectionImages();
        public Size ImageSize { get; set; } = new Size(16, 16);

        public ImageCollectionStreamer ImageStream
        {
            get => new ImageCollectionStreamer(Images.ToArray());
            set { Images.Clear(); if (value != null) Images.AddRange(value.Images); }
        }

        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>
        /// Image number index of a control's ImageList, which may be an ImageCollection or a
        /// System.Windows.Forms.ImageList; Nothing when there is none.
        /// </summary>
        public static Image GetImageListImage(object images, int index)
        {
            if (index < 0) return null;
            if (images is ImageCollection c) return index < c.Images.Count ? c.Images[index] : null;
            if (images is ImageList l) return index < l.Images.Count ? l.Images[index] : null;
            return null;
        }
    }
}
