// Stand-in for the DevExpress WinForms suite: DevExpress.Utils.ImageCollection and the
// ImageCollectionStreamer a .resx gives it, written from the program's callers.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.Serialization;

namespace DevExpress.Utils
{
    /// <summary>The images of an ImageCollection as a .resx keeps them.</summary>
    [Serializable]
    public class ImageCollectionStreamer : ISerializable
    {
        public ImageCollectionStreamer() { }
        protected ImageCollectionStreamer(SerializationInfo info, StreamingContext context)
        {
            foreach (SerializationEntry e in info) if (e.Value is Image img) Images.Add(img);
        }
        public List<Image> Images { get; } = new List<Image>();
        public void GetObjectData(SerializationInfo info, StreamingContext context)
        {
            for (int i = 0; i < Images.Count; i++) info.AddValue("Image" + i, Images[i]);
        }
    }

    /// <summary>A list of images used by index (image combo items, buttons).</summary>
    public class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }
        public List<Image> Images { get; } = new List<Image>();
        public Size ImageSize { get; set; } = new Size(16, 16);
        public ImageCollectionStreamer ImageStream
        {
            get { var s = new ImageCollectionStreamer(); s.Images.AddRange(Images); return s; }
            set { if (value == null) return; Images.Clear(); Images.AddRange(value.Images); }
        }
        public void AddImage(Image image) => Images.Add(image);
        public void BeginInit() { }
        public void EndInit() { }
    }
}
