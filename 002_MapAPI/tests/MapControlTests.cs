using System.Collections.Generic;
using System.Windows.Forms;
using Xunit;
using MC = MapControl;

namespace MapAPI.Tests
{
    public class MapControlTests
    {
        /// <summary>
        /// Mono's WebBrowser has no engine here: the control still builds inside a form and every
        /// call into the page returns its default without throwing.
        /// </summary>
        [Fact]
        public void Control_WithoutEngine_EveryCallIsHarmless()
        {
            using (var form = new Form())
            {
                var map = new MC.MapControl() { Dock = DockStyle.Fill };
                form.Controls.Add(map);
                form.Show();
                Application.DoEvents();

                Assert.NotNull(typeof(MC.MapControl).Assembly.GetManifestResourceStream("MapControl.Map.html"));
                Assert.False(map.Loaded());
                map.StartMap(MC.MapControl.MapProfile.Satellite, MC.MapControl.ZoomControl.ZoomBottom | MC.MapControl.ZoomControl.ZoomPanel);
                map.SetProfile(MC.MapControl.MapProfile.Circle);
                map.SetCenter(-23.55f, -46.63f, 12);
                map.SetZoom(10);
                Assert.Equal(0, map.GetZoom());
                map.ZoomIn(); map.ZoomOut();
                map.EnableScrollWheelZoom(); map.DisableScrollWheelZoom();
                map.ShowZoomControl(); map.HideZoomControl();
                map.ToggleTrafficLayer(); map.ShowTrafficLayer(); map.HideTrafficLayer();
                Assert.NotNull(map.GetMapBounds());
                map.AddMarker(1, "<p>1</p>", -23.55f, -46.63f, 90, (int)MC.MapControl.MarkerStatus.stGPS);
                map.MoveMarker(1, "<p>1</p>", -23.56f, -46.64f, 180, 0);
                map.ShowMarker(1); map.ShowInfoWindow(1); map.HideInfoWindow(1);
                Assert.False(map.MarkerExists(1));
                map.FitAllMarkers(); map.RemoveMarker(1); map.RemoveAllMarkers();
                Assert.Null(map.GetPointLatLng());
                map.ShowCircularPoint(-23.55f, -46.63f, 300, MC.MapControl.AreaColor.Blue);
                map.SetCircularPointRadius(500); map.SetCircularPointColor(MC.MapControl.AreaColor.Red);
                map.ShowPolygonalPoint(-23.55f, -46.63f, "-23.55 -46.63,-23.56 -46.63,-23.56 -46.64", MC.MapControl.AreaColor.Yellow);
                map.SetPolygonalPointColor(MC.MapControl.AreaColor.Blue);
                Assert.Equal("", map.GetPolygonalPointCoordinates());
                map.ClearPolygonalPoint();
                map.ShowCircunference(-23.55f, -46.63f, 200, MC.MapControl.AreaColor.Red);
                map.ShowPolyline(new List<MC.LatLng> { new MC.LatLng(-23.55f, -46.63f), new MC.LatLng(-23.56f, -46.64f) }, MC.MapControl.LineColor.Blue);
                Assert.Equal(0, map.GetPolylineCount());
                Assert.Equal("", map.GetPolylinePoint(0));
                map.FitPolyline(); map.ClearPolyline();
                map.AddReferenceMarker(7, "Base", 1, "Cliente", 0, "C", -23.55f, -46.63f, 100, "", 1);
                map.ShowReferenceMarker(7); map.FitReferenceLimits(7);
                map.RemoveReferenceMarker(7); map.RemoveReferenceMarkers(1);
                map.Route(new List<MC.LatLng> { new MC.LatLng(-23.55f, -46.63f), new MC.LatLng(-23.56f, -46.64f) }, false, false, false);
                map.FitRouteLimits();
                map.ClearMap();
                form.Close();
            }
        }
    }
}
