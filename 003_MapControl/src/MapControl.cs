/*
 * Wraps a WinForms WebBrowser that shows an embedded HTML map page, and turns each public call
 * into a named JavaScript function call on that page through Document.InvokeScript, with arguments
 * packed into an object array in the order the script expects. Data flows back two ways: getters
 * read the script's return value (booleans and numbers converted directly, richer results parsed
 * as JSON with JavaScriptSerializer), and public *Event methods, reachable from page script
 * because this control is the ObjectForScripting, raise the matching .NET events. Every script
 * call is wrapped in try/catch, so failures never escape to callers; the exception text is stored
 * in Error and a neutral default is returned. The reference-marker methods also keep a local list
 * of what was sent, so duplicates are filtered and removal by type can be done on the .NET side.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Runtime.InteropServices;
using System.Security.Permissions;
using System.Web.Script.Serialization;
using System.Windows.Forms;

namespace MapControl
{
    [ComVisibleAttribute(true)]
    [PermissionSetAttribute(SecurityAction.Demand, Name = "FullTrust")]
    public partial class MapControl : UserControl
    {
        /// <summary>
        /// Holds the text of the most recent caught exception; each failure overwrites it, so
        /// earlier failures are lost.
        /// </summary>
        string Error = string.Empty;

        /// <summary>
        /// Local copy of every reference marker sent to the page, keyed by ReferenceID;
        /// AddReferenceMarker never adds two entries with the same ID, which RemoveReferenceMarker
        /// relies on when it calls Single.
        /// </summary>
        List<ReferenceInfo> ReferencesMarkers = new List<ReferenceInfo>();

        /// <summary>
        /// InitializeComponent must run first because it creates webBrowser, which
        /// InitializeWebBrowser then fills with the page and configures.
        /// </summary>
        public MapControl()
        {
            InitializeComponent();
            InitializeWebBrowser();
            webBrowser.DocumentCompleted += new WebBrowserDocumentCompletedEventHandler(DocumentCompleted);
        }

        /// <summary>
        /// The body is empty, so nothing happens here when the page finishes loading; readiness is
        /// read through Loaded or the MapLoaded event instead.
        /// </summary>
        private void DocumentCompleted(object sender, WebBrowserDocumentCompletedEventArgs e) { }

        /// <summary>
        /// Reads the embedded resource "MapControl.Map.html" as text and hands it to the browser;
        /// any failure, such as a missing resource stream, is only recorded in Error and leaves the
        /// browser blank.
        /// </summary>
        private void InitializeWebBrowser()
        {
            try
            {
                //Carrega o HTML que vc criou
                var res = new System.IO.StreamReader(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("MapControl.Map.html")).ReadToEnd();

                // Carrega o HTML no o browser
                webBrowser.DocumentText = res;

                // Exposes this control's public members to page script as window.external, which
                // the class-level ComVisible(true) attribute makes possible; this is how the page
                // reaches MapLoadedEvent, MarkerClickedEvent, PinAddedEvent and the other
                // callbacks.
                webBrowser.ObjectForScripting = this;
                webBrowser.AllowWebBrowserDrop = false;
                webBrowser.WebBrowserShortcutsEnabled = false;
                // Script errors raised inside the page are not shown as dialogs to the user.
                webBrowser.ScriptErrorsSuppressed = true;
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        #region Map Loaded

        public delegate void MapLoadedEventHandler();

        public event MapLoadedEventHandler MapLoaded;

        /// <summary>
        /// Public so page script can call it through the scripting object; it raises MapLoaded only
        /// when at least one handler is attached.
        /// </summary>
        public void MapLoadedEvent()
        {
            if (MapLoaded != null) { MapLoaded(); }
        }

        /// <summary>
        /// Asks the page's loaded() function; a null script result converts to false, and any
        /// exception also yields false, so false means either not ready or unreachable.
        /// </summary>
        public bool Loaded()
        {
            try
            {
                return Convert.ToBoolean(webBrowser.Document.InvokeScript("loaded"));
            }
            catch (Exception e)
            {
                Error = e.ToString();
                return false;
            }
        }
        #endregion

        #region Map

        public enum MapProfile
        {
            Main = 1,
            Circle = 2,
            Polygon = 3,
            Route = 4,
            Map = 5,
            Satellite = 6,
            Normal = 7,
            PublicTransportation = 8
        }

        /// <summary>
        /// Only some of these values are distinct bits, and StartMap maps them onto three script
        /// levels: 1 for None, 2 for Small or Button, 3 for the rest.
        /// </summary>
        public enum ZoomControl
        {
            None = 1,
            Small = 2,
            Large = 3,
            FullControl = 4,
            Button = 8,
            LargeSmallPlusMinus = 16,
            ZoomBottom = 32,
            ZoomPanel = 64
        }

        /// <summary>
        /// Marker colour sets of addMarker/moveMarker (ColorSet): stGPS is the plain position marker.
        /// </summary>
        public enum MarkerStatus
        {
            stGPS = 0
        }

        /// <summary>
        /// Sends startMap two numbers, a profile code and a zoom-control level; no check is made
        /// that the page has loaded, so a call before then only ends up in Error.
        /// </summary>
        public void StartMap(MapProfile Profile, ZoomControl Zoom)
        {
            try
            {
                object[] oNewZoom = new object[2];
                // The first four profiles send their own numeric value; the map kinds (Map,
                // Satellite, Normal) draw the Main profile and PublicTransportation the Route one.
                // A value outside the enum leaves that slot null.
                switch (Profile)
                {
                    case MapProfile.Main:
                        oNewZoom[0] = 1;
                        break;
                    case MapProfile.Circle:
                        oNewZoom[0] = 2;
                        break;
                    case MapProfile.Polygon:
                        oNewZoom[0] = 3;
                        break;
                    case MapProfile.Route:
                    case MapProfile.PublicTransportation:
                        oNewZoom[0] = 4;
                        break;
                    case MapProfile.Map:
                    case MapProfile.Satellite:
                    case MapProfile.Normal:
                        oNewZoom[0] = 1;
                        break;
                }

                // Combined flags match only when their value equals a listed case: ZoomBottom |
                // ZoomPanel is 96 and sends 3, while Button | ZoomPanel is 72, matches nothing and
                // leaves the second slot null.
                switch (Zoom)
                {
                    case ZoomControl.None:
                        oNewZoom[1] = 1;
                        break;
                    case ZoomControl.Small:
                    case ZoomControl.Button:
                        oNewZoom[1] = 2;
                        break;
                    case ZoomControl.Large:
                    case ZoomControl.FullControl:
                    case ZoomControl.LargeSmallPlusMinus:
                    case ZoomControl.ZoomBottom:
                    case ZoomControl.ZoomPanel:
                    case ZoomControl.ZoomBottom | ZoomControl.ZoomPanel:
                        oNewZoom[1] = 3;
                        break;
                }

                webBrowser.Document.InvokeScript("startMap", oNewZoom);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Only Main, Circle and Polygon are translated; any other profile passes null to
        /// setProfile.
        /// </summary>
        public void SetProfile(MapProfile Profile)
        {
            try
            {
                object[] oProfile = new object[1];
                switch (Profile)
                {
                    case MapProfile.Main:
                        oProfile[0] = 1;
                        break;
                    case MapProfile.Circle:
                        oProfile[0] = 2;
                        break;
                    case MapProfile.Polygon:
                        oProfile[0] = 3;
                        break;
                }
                webBrowser.Document.InvokeScript("setProfile", oProfile);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Arguments go as latitude, longitude, zoom level, in that order, boxed as float, float
        /// and int.
        /// </summary>
        public void SetCenter(float Lat, float Lng, int zoom)
        {
            try
            {
                object[] Locale = new object[3];
                Locale[0] = Lat;
                Locale[1] = Lng;
                Locale[2] = zoom;

                webBrowser.Document.InvokeScript("setCenter", Locale);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ClearMap()
        {
            try { webBrowser.Document.InvokeScript("clearMap"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// The script is expected to return JSON text that deserializes into MapBounds; on any
        /// failure a new, empty MapBounds is returned rather than null.
        /// </summary>
        public MapBounds GetMapBounds()
        {
            try
            {
                System.Web.Script.Serialization.JavaScriptSerializer serializer = new System.Web.Script.Serialization.JavaScriptSerializer();
                object answer = webBrowser.Document.InvokeScript("getMapBounds");
                // A null script result throws here, which the catch turns into the empty
                // MapBounds.
                string result = answer.ToString();

                return serializer.Deserialize<MapBounds>(result);
            }
            catch (Exception e)
            {
                Error = e.ToString();
                return new MapBounds();
            }
        }

        /// <summary>
        /// Both a null script result (Convert.ToInt32(null) is 0) and an exception give 0, so
        /// callers cannot tell an error from a zero level.
        /// </summary>
        public int GetZoom()
        {
            try { return Convert.ToInt32(webBrowser.Document.InvokeScript("getZoom")); }
            catch (Exception e)
            {
                Error = e.ToString();
                return 0;
            }
        }

        public void SetZoom(int ZoomLevel)
        {
            try
            {
                object[] zoomLevel = new object[1];
                zoomLevel[0] = ZoomLevel;

                webBrowser.Document.InvokeScript("setZoom", zoomLevel);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ZoomIn()
        {
            try { webBrowser.Document.InvokeScript("zoomIn"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ZoomOut()
        {
            try { webBrowser.Document.InvokeScript("zoomOut"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void EnableScrollWheelZoom()
        {
            try { webBrowser.Document.InvokeScript("enableScrollWheelZoom"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void DisableScrollWheelZoom()
        {
            try { webBrowser.Document.InvokeScript("disableScrollWheelZoom"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ShowZoomControl()
        {
            try { webBrowser.Document.InvokeScript("showZoomControl"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void HideZoomControl()
        {
            try { webBrowser.Document.InvokeScript("hideZoomControl"); }
            catch (Exception e) { Error = e.ToString(); }
        }
        #endregion

        #region Traffic

        public void ToggleTrafficLayer()
        {
            try { webBrowser.Document.InvokeScript("toggleTrafficLayer"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ShowTrafficLayer()
        {
            try { webBrowser.Document.InvokeScript("showTrafficLayer"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void HideTrafficLayer()
        {
            try { webBrowser.Document.InvokeScript("hideTrafficLayer"); }
            catch (Exception e) { Error = e.ToString(); }
        }
        #endregion

        #region Markers
        /// <summary>
        /// Six arguments in fixed order: ID, info-window text, latitude, longitude, heading, colour
        /// set (see MarkerStatus); MoveMarker sends the same layout to moveMarker.
        /// </summary>
        public void AddMarker(int RepositoryID, string InfoWindow, float Lat, float Lng, int Heading, int ColorSet)
        {
            try
            {
                object[] Marker = new object[6];
                Marker[0] = RepositoryID;
                Marker[1] = InfoWindow;
                Marker[2] = Lat;
                Marker[3] = Lng;
                Marker[4] = Heading;
                Marker[5] = ColorSet;

                webBrowser.Document.InvokeScript("addMarker", Marker);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void RemoveMarker(int RepositoryID)
        {
            try
            {
                object[] Marker = new object[1];
                Marker[0] = RepositoryID;

                webBrowser.Document.InvokeScript("removeMarker", Marker);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void RemoveAllMarkers()
        {
            try { webBrowser.Document.InvokeScript("removeAllMarkers"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Sends the ID to markerExists; a null result or an exception both give false.
        /// </summary>
        public bool MarkerExists(int RepositoryID)
        {
            try
            {
                object[] Marker = new object[1];
                Marker[0] = RepositoryID;

                return Convert.ToBoolean(webBrowser.Document.InvokeScript("markerExists", Marker));
            }
            catch (Exception e)
            {
                Error = e.ToString();
                return false;
            }
        }

        /// <summary>
        /// Same argument layout as AddMarker, so a marker can be repositioned and restyled in one
        /// call.
        /// </summary>
        public void MoveMarker(int RepositoryID, string InfoWindow, float Lat, float Lng, int Heading, int ColorSet)
        {
            try
            {
                object[] Marker = new object[6];
                Marker[0] = RepositoryID;
                Marker[1] = InfoWindow;
                Marker[2] = Lat;
                Marker[3] = Lng;
                Marker[4] = Heading;
                Marker[5] = ColorSet;

                webBrowser.Document.InvokeScript("moveMarker", Marker);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ShowMarker(int RepositoryID)
        {
            try
            {
                object[] Marker = new object[1];
                Marker[0] = RepositoryID;

                webBrowser.Document.InvokeScript("showMarker", Marker);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void FitAllMarkers()
        {
            try { webBrowser.Document.InvokeScript("fitAllMarkers"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void ShowInfoWindow(int RepositoryID)
        {
            try
            {
                object[] InfoWindow = new object[1];
                InfoWindow[0] = RepositoryID;

                webBrowser.Document.InvokeScript("showInfoWindow", InfoWindow);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void HideInfoWindow(int RepositoryID)
        {
            try
            {
                object[] InfoWindow = new object[1];
                InfoWindow[0] = RepositoryID;

                webBrowser.Document.InvokeScript("hideInfoWindow", InfoWindow);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public delegate void MarkerClickedEventHandler(int RepositoryID);

        public event MarkerClickedEventHandler MarkerClicked;

        /// <summary>
        /// Called by page script with the clicked marker's ID; raises MarkerClicked only if it has
        /// handlers.
        /// </summary>
        public void MarkerClickedEvent(int RepositoryID)
        {
            if (MarkerClicked != null) { MarkerClicked(RepositoryID); }
        }
        #endregion

        #region Points
        public delegate void PointMovedEventHandler(LatLng latlon);

        public event PointMovedEventHandler PointMoved;

        /// <summary>
        /// The page passes a JSON string, which is parsed into LatLng before PointMoved is raised;
        /// unlike the pin callbacks, any failure here is dropped without raising the event or
        /// touching Error.
        /// </summary>
        public void PointMovedEvent(object latlon)
        {
            try
            {
                JavaScriptSerializer serializer = new JavaScriptSerializer();
                String result = latlon.ToString();
                LatLng ll = serializer.Deserialize<LatLng>(result);

                if (PointMoved != null) { PointMoved(ll); }
            }
            catch (Exception) { }
        }

        /// <summary>
        /// Parses the JSON returned by getPointLatLng; returns null on failure, unlike GetMapBounds
        /// which returns an empty object.
        /// </summary>
        public LatLng GetPointLatLng()
        {
            try
            {
                System.Web.Script.Serialization.JavaScriptSerializer serializer = new System.Web.Script.Serialization.JavaScriptSerializer();
                object answer = webBrowser.Document.InvokeScript("getPointLatLng");
                string result = answer.ToString();

                return serializer.Deserialize<LatLng>(result);
            }
            catch (Exception e)
            {
                Error = e.ToString();
                return null;
            }
        }
        /// <summary>
        /// Each colour maps to fixed hex strings in the area and polygon methods; any value outside
        /// the enum is treated as Blue.
        /// </summary>
        public enum AreaColor
        {
            Blue = 1,
            Yellow = 2,
            Red = 3
        }

        /// <summary>
        /// Sends centre, radius and one hex colour to showCircularPoint; for example Red becomes
        /// "#FF0000". The "#FFFFFF" start value is always replaced because the default branch
        /// covers every other value.
        /// </summary>
        public void ShowCircularPoint(float lat, float lng, int rad, AreaColor color)
        {
            try
            {
                String c = "#FFFFFF";

                switch (color)
                {
                    case AreaColor.Blue: c = "#00008B"; break;
                    case AreaColor.Yellow: c = "#FFA500"; break;
                    case AreaColor.Red: c = "#FF0000"; break;
                    default: c = "#00008B"; break;
                }

                object[] Circle = new object[4];
                Circle[0] = lat;
                Circle[1] = lng;
                Circle[2] = rad;
                Circle[3] = c;

                webBrowser.Document.InvokeScript("showCircularPoint", Circle);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void SetCircularPointRadius(int radius)
        {
            try
            {
                object[] Circle = new object[1];
                Circle[0] = radius;

                webBrowser.Document.InvokeScript("setCircularPointRadius", Circle);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Uses the same colour table as ShowCircularPoint so a recolour matches what a new circle
        /// would get.
        /// </summary>
        public void SetCircularPointColor(AreaColor color)
        {
            try
            {
                String c = "#FFFFFF";

                switch (color)
                {
                    case AreaColor.Blue: c = "#00008B"; break;
                    case AreaColor.Yellow: c = "#FFA500"; break;
                    case AreaColor.Red: c = "#FF0000"; break;
                    default: c = "#00008B"; break;
                }

                object[] Circle = new object[1];
                Circle[0] = c;

                webBrowser.Document.InvokeScript("setCircularPointColor", Circle);
            }
            catch (Exception e) { Error = e.ToString(); }
        }
        #endregion

        #region Pins
        public delegate void PinAddedEventHandler(LatLng latlon);

        public event PinAddedEventHandler PinAdded;

        /// <summary>
        /// Parses the JSON coordinate from the page into LatLng and raises PinAdded; parsing or
        /// handler exceptions are recorded in Error.
        /// </summary>
        public void PinAddedEvent(object latlon)
        {
            try
            {
                JavaScriptSerializer serializer = new JavaScriptSerializer();
                String result = latlon.ToString();
                LatLng ll = serializer.Deserialize<LatLng>(result);

                if (PinAdded != null) { PinAdded(ll); }
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public delegate void PinMovedEventHandler(int Number, LatLng latlon);

        public event PinMovedEventHandler PinMoved;

        /// <summary>
        /// Number is passed through untouched to PinMoved alongside the parsed LatLng; a failed
        /// parse skips the event.
        /// </summary>
        public void PinMovedEvent(int Number, object latlon)
        {
            try
            {
                JavaScriptSerializer serializer = new JavaScriptSerializer();
                String result = latlon.ToString();
                LatLng ll = serializer.Deserialize<LatLng>(result);

                if (PinMoved != null) { PinMoved(Number, ll); }
            }
            catch (Exception e) { Error = e.ToString(); }
        }
        #endregion

        #region Polygons
        /// <summary>
        /// Sends position, the polygon text as given, and two colours c then d; for example Yellow
        /// sends "#FFA500" and "#F4A460". The start values are always replaced, since the default
        /// branch maps anything else to the Blue pair.
        /// </summary>
        public void ShowPolygonalPoint(float lat, float lng, string polygonString, AreaColor color)
        {
            try
            {
                String c = "#000000";
                String d = "#FFFFFF";

                switch (color)
                {
                    case AreaColor.Blue: c = "#00008B"; d = "#4169E1"; break;
                    case AreaColor.Yellow: c = "#FFA500"; d = "#F4A460"; break;
                    case AreaColor.Red: c = "#FF0000"; d = "#FF6347"; break;
                    default: c = "#00008B"; d = "#4169E1"; break;
                }


                object[] Polygon = new object[5];
                Polygon[0] = lat;
                Polygon[1] = lng;
                Polygon[2] = polygonString;
                Polygon[3] = c;
                Polygon[4] = d;

                webBrowser.Document.InvokeScript("showPolygonalPoint", Polygon);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Convert.ToString turns a null script result into an empty string, and failures also
        /// return an empty string.
        /// </summary>
        public String GetPolygonalPointCoordinates()
        {
            try { return Convert.ToString(webBrowser.Document.InvokeScript("getPolygonalPointCoordinates")); }
            catch (Exception e)
            {
                Error = e.ToString();
                return "";
            }
        }

        public void ClearPolygonalPoint()
        {
            try { webBrowser.Document.InvokeScript("clearPolygonalPoint"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Same two-colour table as ShowPolygonalPoint, sent in the same c, d order.
        /// </summary>
        public void SetPolygonalPointColor(AreaColor color)
        {
            try
            {
                String c = "#000000";
                String d = "#FFFFFF";

                switch (color)
                {
                    case AreaColor.Blue: c = "#00008B"; d = "#4169E1"; break;
                    case AreaColor.Yellow: c = "#FFA500"; d = "#F4A460"; break;
                    case AreaColor.Red: c = "#FF0000"; d = "#FF6347"; break;
                    default: c = "#00008B"; d = "#4169E1"; break;
                }

                object[] Polygon = new object[2];
                Polygon[0] = c;
                Polygon[1] = d;

                webBrowser.Document.InvokeScript("setPolygonalPointColor", Polygon);
            }
            catch (Exception e) { Error = e.ToString(); }
        }
        #endregion

        #region Shapes
        /// <summary>
        /// Same argument layout and colour table as ShowCircularPoint, sent to showCircunference.
        /// </summary>
        public void ShowCircunference(float lat, float lng, int rad, AreaColor color)
        {
            try
            {
                String c = "#FFFFFF";

                switch (color)
                {
                    case AreaColor.Blue: c = "#00008B"; break;
                    case AreaColor.Yellow: c = "#FFA500"; break;
                    case AreaColor.Red: c = "#FF0000"; break;
                    default: c = "#00008B"; break;
                }

                object[] Circunference = new object[4];
                Circunference[0] = lat;
                Circunference[1] = lng;
                Circunference[2] = rad;
                Circunference[3] = c;

                webBrowser.Document.InvokeScript("showCircunference", Circunference);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public enum LineColor
        {
            Blue = 1,
            Yellow = 2,
            Red = 3
        }

        /// <summary>
        /// Serializes the whole point list into one JSON string and sends it with a hex colour; a
        /// null list throws and is only recorded in Error.
        /// </summary>
        public void ShowPolyline(List<LatLng> points, LineColor color)
        {
            try
            {
                // An empty list gets one fixed coordinate added to the caller's own list, so the
                // caller sees it afterwards; after this step the count check below always passes.
                if (points.Count == 0) { points.Add(new LatLng(-23.550549f, -46.634323f)); }
                if (points.Count >= 1)
                {
                    JavaScriptSerializer serializer = new JavaScriptSerializer();
                    string latlonArray = serializer.Serialize(points);
                    String c = "#FFFFFF";

                    // This table differs from AreaColor's: Blue here is "#003355", and any other
                    // value falls to "#00008B".
                    switch (color)
                    {
                        case LineColor.Blue: c = "#003355"; break;
                        case LineColor.Yellow: c = "#FFA500"; break;
                        case LineColor.Red: c = "#FF0000"; break;
                        default: c = "#00008B"; break;
                    }

                    object[] Polyline = new object[2];
                    Polyline[0] = latlonArray;
                    Polyline[1] = c;

                    webBrowser.Document.InvokeScript("showPolyline", Polyline);
                }
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Returns the page's count as an int; a null result or a failure both give 0.
        /// </summary>
        public int GetPolylineCount()
        {
            try { return Convert.ToInt32(webBrowser.Document.InvokeScript("getPolylineCount")); }
            catch (Exception e)
            {
                Error = e.ToString();
                return 0;
            }
        }

        /// <summary>
        /// Sends the index as is, with no range check here; a null result or failure returns an
        /// empty string.
        /// </summary>
        public String GetPolylinePoint(int index)
        {
            try
            {
                object[] Polyline = new object[1];
                Polyline[0] = index;

                return Convert.ToString(webBrowser.Document.InvokeScript("getPolylinePoint", Polyline));
            }
            catch (Exception e)
            {
                Error = e.ToString();
                return "";
            }
        }

        public void ClearPolyline()
        {
            try { webBrowser.Document.InvokeScript("clearPolyline"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void FitPolyline()
        {
            try { webBrowser.Document.InvokeScript("fitPolyline"); }
            catch (Exception e) { Error = e.ToString(); }
        }
        #endregion

        /// <summary>
        /// Records the reference locally and sends all eleven values to addReferenceMarker in
        /// parameter order; a second call with an ID already in the list does nothing at all.
        /// </summary>
        public void AddReferenceMarker(Int32 _ReferenceID, String _Reference, Int32 _TypeID, String _Type, Int32 _Icon, String _AreaType, Single _Latitude, Single _Longitude, Int32 _Radius, String _PolygonString, Int32 _RiskID)
        {
            try
            {
                if (!ReferencesMarkers.Exists(r => r.ReferenceID == _ReferenceID))
                {
                    // The entry is stored before the script call, so if that call throws, the ID
                    // stays in the list and later adds with it are ignored.
                    ReferencesMarkers.Add(new ReferenceInfo() { ReferenceID = _ReferenceID, Reference = _Reference, TypeID = _TypeID, Type = _Type, Icon = _Icon, AreaType = _AreaType, Latitude = _Latitude, Longitude = _Longitude, Radius = _Radius, PolygonString = _PolygonString, RiskID = _RiskID });

                    object[] ReferenceMarker = new object[11];
                    ReferenceMarker[0] = _ReferenceID;
                    ReferenceMarker[1] = _Reference;
                    ReferenceMarker[2] = _TypeID;
                    ReferenceMarker[3] = _Type;
                    ReferenceMarker[4] = _Icon;
                    ReferenceMarker[5] = _AreaType;
                    ReferenceMarker[6] = _Latitude;
                    ReferenceMarker[7] = _Longitude;
                    ReferenceMarker[8] = _Radius;
                    ReferenceMarker[9] = _PolygonString;
                    ReferenceMarker[10] = _RiskID;

                    webBrowser.Document.InvokeScript("addReferenceMarker", ReferenceMarker);
                }
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Only IDs found in the local list are sent for removal; the local entry is dropped after
        /// the script call, so a failing call leaves it in place.
        /// </summary>
        public void RemoveReferenceMarker(int refId)
        {
            try
            {
                if (ReferencesMarkers.Exists(r => r.ReferenceID == refId))
                {
                    object[] ReferenceMarker = new object[1];
                    ReferenceMarker[0] = refId;

                    webBrowser.Document.InvokeScript("removeReferenceMarker", ReferenceMarker);
                    // Single cannot find duplicates here because AddReferenceMarker never stores
                    // an ID twice.
                    this.ReferencesMarkers.Remove(this.ReferencesMarkers.Single(r => r.ReferenceID == refId));
                }
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Removes every reference of one TypeID, one script call per ID, then prunes the local
        /// list.
        /// </summary>
        public void RemoveReferenceMarkers(Int32 TypeID)
        {
            try
            {
                // The query enumerates ReferencesMarkers lazily, so the list must not change
                // inside this loop; removing here would throw InvalidOperationException, which is
                // why the pruning waits until after it.
                foreach (var refId in ReferencesMarkers.Where(r => r.TypeID == TypeID).Select(r => r.ReferenceID))
                {
                    object[] ReferenceMarker = new object[1];
                    ReferenceMarker[0] = refId;

                    webBrowser.Document.InvokeScript("removeReferenceMarker", ReferenceMarker);
                }

                // Skipped if any script call above throws, in which case all entries of this type
                // stay in the list, including ones already removed from the page.
                this.ReferencesMarkers.RemoveAll(r => r.TypeID == TypeID);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Unlike RemoveReferenceMarker, this and FitReferenceLimits send the ID without checking
        /// the local list.
        /// </summary>
        public void ShowReferenceMarker(int ReferenceID)
        {
            try
            {
                object[] ReferenceMarker = new object[1];
                ReferenceMarker[0] = ReferenceID;

                webBrowser.Document.InvokeScript("showReferenceMarker", ReferenceMarker);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void FitReferenceLimits(int ReferenceID)
        {
            try
            {
                object[] ReferenceMarker = new object[1];
                ReferenceMarker[0] = ReferenceID;

                webBrowser.Document.InvokeScript("fitReferenceLimits", ReferenceMarker);
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        /// <summary>
        /// Sends the waypoints as one JSON string plus three flags; with fewer than two points
        /// nothing is sent and no error is recorded.
        /// </summary>
        public void Route(List<LatLng> Points, bool OptimizeWaypoints, bool AvoidHighways, bool AvoidTolls)
        {
            try
            {
                object[] Routing = new object[4];

                if (Points.Count > 1)
                {
                    JavaScriptSerializer serializer = new JavaScriptSerializer();
                    string latlonArray = serializer.Serialize(Points);

                    Routing[0] = latlonArray;
                    Routing[1] = OptimizeWaypoints;
                    Routing[2] = AvoidHighways;
                    Routing[3] = AvoidTolls;

                    webBrowser.Document.InvokeScript("Route", Routing);
                }
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public delegate void RouteCompletedEventHandler(RouteSummary Summary);

        public event RouteCompletedEventHandler RouteCompleted;

        /// <summary>
        /// Parses the JSON summary passed by the page into RouteSummary before raising
        /// RouteCompleted; failures go to Error and the event is not raised.
        /// </summary>
        public void RouteCompletedEvent(object summary)
        {
            try
            {
                JavaScriptSerializer serializer = new JavaScriptSerializer();
                String result = summary.ToString();
                RouteSummary smr = serializer.Deserialize<RouteSummary>(result);

                if (RouteCompleted != null) { RouteCompleted(smr); }
            }
            catch (Exception e) { Error = e.ToString(); }
        }

        public void FitRouteLimits()
        {
            try { webBrowser.Document.InvokeScript("fitRouteLimits"); }
            catch (Exception e) { Error = e.ToString(); }
        }

        #region Converts

        /// <summary>
        /// Formats the red, green and blue channels as two-digit uppercase hex and drops alpha; for
        /// example R=255, G=128, B=0 gives "#FF8000".
        /// </summary>
        private string HexConverter(Color c)
        {
            string hex = String.Empty;

            try { hex = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B); }
            catch (Exception e) { Error = e.ToString(); }

            return hex;
        }

        /// <summary>
        /// Same channels in decimal; R=255, G=128, B=0 gives "RGB(255,128,0)", with alpha ignored.
        /// </summary>
        private string RGBConverter(Color c)
        {
            string rgb = String.Empty;

            try { rgb = String.Format("RGB({0},{1},{2})", c.R, c.G, c.B); }
            catch (Exception e) { Error = e.ToString(); }

            return rgb;
        }
        #endregion
    }
}
