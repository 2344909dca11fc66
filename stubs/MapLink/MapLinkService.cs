// Part of the MapLink stand-in (see Program.cs): answers the SOAP 1.1 requests that 002_MapAPI's
// AddressFinderSoapClient and RouteProximitySoapClient send (BasicHttpBinding).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Xml.Linq;

namespace MapLinkServer
{
    public class MapLinkService
    {
        static readonly XNamespace soap = "http://schemas.xmlsoap.org/soap/envelope/";
        static readonly XNamespace ml = "http://webservices.maplink2.com.br";

        /// <summary>
        /// Speed used for travel times when the request's vehicle gives none (averageSpeed 0).
        /// </summary>
        public const int DefaultSpeedKmh = 40;

        readonly HttpListener listener = new HttpListener();
        readonly AddressTable table;

        public MapLinkService(string prefix, AddressTable table)
        {
            this.table = table;
            listener.Prefixes.Add(prefix.EndsWith("/") ? prefix : prefix + "/");
        }

        public void Start()
        {
            listener.Start();
            var t = new Thread(Listen) { IsBackground = true };
            t.Start();
        }

        public void Stop()
        {
            try { listener.Stop(); listener.Close(); } catch (Exception) { }
        }

        void Listen()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); }
                catch (Exception) { return; }
                ThreadPool.QueueUserWorkItem(_ => Handle(ctx));
            }
        }

        void Handle(HttpListenerContext ctx)
        {
            string reply;
            int status = 200;
            try
            {
                string text;
                using (var r = new StreamReader(ctx.Request.InputStream, Encoding.UTF8)) text = r.ReadToEnd();
                reply = Envelope(Answer(XDocument.Parse(text)));
            }
            catch (Exception e)
            {
                status = 500;
                reply = Envelope(new XElement(soap + "Fault",
                    new XElement("faultcode", "soap:Server"), new XElement("faultstring", e.Message)));
            }
            try
            {
                var bytes = Encoding.UTF8.GetBytes(reply);
                ctx.Response.StatusCode = status;
                ctx.Response.ContentType = "text/xml; charset=utf-8";
                ctx.Response.ContentLength64 = bytes.Length;
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                ctx.Response.OutputStream.Close();
            }
            catch (Exception) { }
        }

        static string Envelope(XElement body)
        {
            var doc = new XDocument(new XElement(soap + "Envelope", new XAttribute(XNamespace.Xmlns + "soap", soap),
                new XElement(soap + "Body", body)));
            return doc.Declaration + doc.ToString(SaveOptions.DisableFormatting);
        }

        /// <summary>
        /// The body element of the response to the operation named by the request's body element.
        /// </summary>
        public XElement Answer(XDocument request)
        {
            // Only findAddress, getAddress and GetRouteProximityTotalsBatch are answered in this
            // stub, and the request's token is never read, while the MapLink service offers more
            // operations and requires a valid token.
            var op = request.Root.Element(soap + "Body").Elements().First();
            switch (op.Name.LocalName)
            {
                case "findAddress": return FindAddress(op);
                case "getAddress": return GetAddress(op);
                case "GetRouteProximityTotalsBatch": return RouteTotalsBatch(op);
                default: throw new NotSupportedException("Operação não atendida por este substituto: " + op.Name.LocalName);
            }
        }

        static string Text(XElement e, params string[] path)
        {
            foreach (var p in path)
            {
                if (e == null) return "";
                e = e.Element(ml + p);
            }
            return e == null ? "" : e.Value;
        }

        static double Number(XElement e, params string[] path)
        {
            double d;
            return double.TryParse(Text(e, path), NumberStyles.Float, CultureInfo.InvariantCulture, out d) ? d : 0;
        }

        static string Num(double d)
        {
            return d.ToString("R", CultureInfo.InvariantCulture);
        }

        static XElement M(string name, object content)
        {
            return new XElement(ml + name, content);
        }

        static XElement Location(TableAddress a)
        {
            return M("AddressLocation", new object[] {
                M("address", new object[] {
                    M("street", a.Street), M("houseNumber", a.HouseNumber), M("zip", a.Zip), M("district", a.District),
                    M("city", new object[] { M("name", a.City), M("state", a.State) }) }),
                M("point", new object[] { M("x", Num(a.Lng)), M("y", Num(a.Lat)) }) });
        }

        /// <summary>
        /// findAddress(address, ao, token): the table's addresses matching street, number, city,
        /// state and zip, one page of ao.resultRange (pageIndex from 1).
        /// </summary>
        XElement FindAddress(XElement op)
        {
            var address = op.Element(ml + "address");
            // Addresses come only from the small table loaded at start-up, not from MapLink's
            // geocoding data, so an address outside that table finds nothing.
            var found = table.Find(Text(address, "street"), Text(address, "houseNumber"), Text(address, "city", "name"),
                Text(address, "city", "state"), Text(address, "zip"));
            int page = (int)Number(op, "ao", "resultRange", "pageIndex");
            int size = (int)Number(op, "ao", "resultRange", "recordsPerPage");
            if (page < 1) page = 1;
            if (size < 1) size = found.Count;
            var list = M("addressLocation", found.Skip((page - 1) * size).Take(size).Select(Location));
            return M("findAddressResponse", M("findAddressResult", new object[] { M("recordCount", found.Count), list }));
        }

        /// <summary>
        /// getAddress(point, token, tolerance): the table's address nearest point (x = longitude,
        /// y = latitude) within tolerance km; an empty result when none is that near.
        /// </summary>
        XElement GetAddress(XElement op)
        {
            var a = table.Nearest(Number(op, "point", "y"), Number(op, "point", "x"), Number(op, "tolerance"));
            var result = M("getAddressResult", a == null ? null : Location(a).Elements());
            return M("getAddressResponse", result);
        }

        /// <summary>
        /// GetRouteProximityTotalsBatch(ra, ro, token): for each RouteArray, the distance in km from
        /// Origin to Dest and the time at the vehicle's averageSpeed (DefaultSpeedKmh when 0), as
        /// "P0YT00H07M33S".
        /// </summary>
        XElement RouteTotalsBatch(XElement op)
        {
            double speed = Number(op, "ro", "vehicle", "averageSpeed");
            if (speed <= 0) speed = DefaultSpeedKmh;
            var totals = new List<XElement>();
            foreach (var ra in op.Element(ml + "ra").Elements(ml + "RouteArray"))
            {
                // Distance here is the straight great-circle line between the two points, and time
                // is that distance at a constant speed, unlike MapLink, which totals a route along
                // roads.
                double km = AddressTable.DistanceKm(Number(ra, "Origin", "point", "y"), Number(ra, "Origin", "point", "x"),
                    Number(ra, "Dest", "point", "y"), Number(ra, "Dest", "point", "x"));
                var t = TimeSpan.FromSeconds(Math.Round(km / speed * 3600));
                string time = string.Format(CultureInfo.InvariantCulture, "P0YT{0:00}H{1:00}M{2:00}S", (int)t.TotalHours, t.Minutes, t.Seconds);
                totals.Add(M("RouteTotals", new object[] { M("totalDistance", Num(Math.Round(km, 3))), M("totalTime", time) }));
            }
            return M("GetRouteProximityTotalsBatchResponse", M("GetRouteProximityTotalsBatchResult", totals));
        }
    }
}
