// Stand-in for the DevExpress WinForms suite: look-and-feel and skins (DevExpress.LookAndFeel,
// DevExpress.Skins, DevExpress.UserSkins), written from the program's callers. They keep the
// settings they are given and change nothing on screen.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;

namespace DevExpress.LookAndFeel
{
    public class UserLookAndFeel
    {
        static UserLookAndFeel defaultLookAndFeel;
        public static UserLookAndFeel Default => defaultLookAndFeel ?? (defaultLookAndFeel = new UserLookAndFeel(null) { UseDefaultLookAndFeel = false });

        public UserLookAndFeel(object owner) { Owner = owner; }
        public object Owner { get; }
        public event EventHandler StyleChanged;

        string skinName;
        public string SkinName
        {
            get => UseDefaultLookAndFeel && this != Default ? Default.SkinName : (skinName ?? "Blue");
            set { skinName = value; DevExpress.Skins.SkinManager.Default.RegisterSkin(value); StyleChanged?.Invoke(this, EventArgs.Empty); }
        }
        public bool UseDefaultLookAndFeel { get; set; } = true;
        public bool UseWindowsXPTheme { get; set; }
        /// <summary>The look-and-feel in force: the default one unless this one has its own.</summary>
        public UserLookAndFeel ActiveLookAndFeel => UseDefaultLookAndFeel && this != Default ? Default : this;
        public string ActiveSkinName => ActiveLookAndFeel.SkinName;
    }
}

namespace DevExpress.Skins
{
    using DevExpress.LookAndFeel;

    public class SkinContainer
    {
        public SkinContainer(string name) { SkinName = name; }
        public string SkinName { get; }
        public override string ToString() => SkinName;
    }

    public class SkinContainerCollection : IEnumerable
    {
        readonly List<SkinContainer> list = new List<SkinContainer>();
        public int Count => list.Count;
        public SkinContainer this[int index] => list[index];
        public SkinContainer this[string name] => list.Find(s => string.Equals(s.SkinName, name, StringComparison.OrdinalIgnoreCase));
        internal void Add(string name) { if (!string.IsNullOrEmpty(name) && this[name] == null) list.Add(new SkinContainer(name)); }
        public IEnumerator GetEnumerator() => list.GetEnumerator();
    }

    /// <summary>The list of known skin names; a skin changes nothing here.</summary>
    public class SkinManager
    {
        static SkinManager def;
        public static SkinManager Default => def ?? (def = new SkinManager());
        public static bool AllowFormSkins { get; private set; }
        public static void EnableFormSkins() => AllowFormSkins = true;
        public static void DisableFormSkins() => AllowFormSkins = false;

        /// <summary>
        /// In this stub the skin list starts with these three names only, and a skin is never more
        /// than its name; the library's SkinManager lists its built-in skins together with their
        /// drawing data.
        /// </summary>
        SkinManager() { foreach (var n in new[] { "Blue", "Black", "Caramel" }) Skins.Add(n); }
        public SkinContainerCollection Skins { get; } = new SkinContainerCollection();
        public void RegisterSkin(string name) => Skins.Add(name);
    }

    public class SkinPaddingEdges
    {
        public int Top { get; set; }
        public int Bottom { get; set; }
        public int Left { get; set; }
        public int Right { get; set; }
    }

    public class SkinElement
    {
        public SkinElement(string name) { ElementName = name; }
        public string ElementName { get; }
        public SkinPaddingEdges ContentMargins { get; } = new SkinPaddingEdges();
    }

    public class Skin
    {
        readonly Dictionary<string, SkinElement> elements = new Dictionary<string, SkinElement>();
        public Skin(string name) { Name = name; }
        public string Name { get; }
        public SkinElement this[string elementName]
        {
            get
            {
                if (!elements.TryGetValue(elementName, out var e)) elements[elementName] = e = new SkinElement(elementName);
                return e;
            }
        }
    }

    /// <summary>The tab skins: elements are kept per skin name and read by nobody else.</summary>
    public static class TabSkins
    {
        public const string SkinTabHeader = "TabHeader";
        public const string SkinTabPane = "TabPane";
        static readonly Dictionary<string, Skin> skins = new Dictionary<string, Skin>();
        public static Skin GetSkin(UserLookAndFeel lookAndFeel)
        {
            string name = lookAndFeel?.ActiveSkinName ?? "";
            if (!skins.TryGetValue(name, out var s)) skins[name] = s = new Skin(name);
            return s;
        }
    }
}

namespace DevExpress.UserSkins
{
    /// <summary>Registers the extra skins (their names only).</summary>
    public static class BonusSkins
    {
        public static void Register()
        {
            // Only three names are added, with no skin data behind them. The library's
            // BonusSkins.Register registers its full set of bonus skins.
            foreach (var n in new[] { "Lilian", "Money Twins", "The Asphalt World" }) DevExpress.Skins.SkinManager.Default.RegisterSkin(n);
        }
    }
}
