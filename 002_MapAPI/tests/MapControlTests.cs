using System.Windows.Forms;
using Xunit;
using MC = MapControl;

namespace MapAPI.Tests
{
    public class MapControlTests
    {
        /// <summary>
        /// Mono's WebBrowser has no engine here: the control still builds inside a form with its
        /// embedded page, and the page never reports itself loaded.
        /// </summary>
        [Fact]
        public void Control_WithoutEngine_BuildsWithItsPageNotLoaded()
        {
            using (var form = new Form())
            {
                var map = new MC.MapControl() { Dock = DockStyle.Fill };
                form.Controls.Add(map);
                form.Show();
                Application.DoEvents();

                Assert.NotNull(typeof(MC.MapControl).Assembly.GetManifestResourceStream("MapControl.Map.html"));
                Assert.False(map.Loaded());
                form.Close();
            }
        }
    }
}
