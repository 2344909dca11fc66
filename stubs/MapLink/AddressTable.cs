// Part of the MapLink stand-in (see Program.cs): the small address table it ships (addresses.csv)
// and the searches the stand-in answers from it.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;

namespace MapLinkServer
{
    public class TableAddress
    {
        public string Street;
        public string HouseNumber;
        public string District;
        public string Zip;
        public string City;
        public string State;
        public double Lat;
        public double Lng;
    }

    public class AddressTable
    {
        public List<TableAddress> Addresses = new List<TableAddress>();

        /// <summary>
        /// Reads lines "street;number;district;zip;city;state;lat;lng"; lines starting with # are comments.
        /// </summary>
        public AddressTable(string path)
        {
            foreach (var line in File.ReadAllLines(path, Encoding.UTF8))
            {
                if (line.Trim().Length == 0 || line.StartsWith("#")) continue;
                var f = line.Split(';');
                Addresses.Add(new TableAddress()
                {
                    Street = f[0], HouseNumber = f[1], District = f[2], Zip = f[3], City = f[4], State = f[5],
                    Lat = double.Parse(f[6], CultureInfo.InvariantCulture),
                    Lng = double.Parse(f[7], CultureInfo.InvariantCulture)
                });
            }
        }

        /// <summary>
        /// Case and accent blind comparison form of a text.
        /// </summary>
        public static string Fold(string text)
        {
            if (text == null) return "";
            var sb = new StringBuilder();
            foreach (var c in text.Normalize(NormalizationForm.FormD))
                if (CharUnicodeInfo.GetUnicodeCategory(c) != UnicodeCategory.NonSpacingMark) sb.Append(char.ToLowerInvariant(c));
            return string.Join(" ", sb.ToString().Split(new[] { ' ', '\t' }, StringSplitOptions.RemoveEmptyEntries));
        }

        /// <summary>
        /// Addresses whose street contains the street given and whose number, city, state and zip equal
        /// the ones given; an empty part does not filter.
        /// </summary>
        public List<TableAddress> Find(string street, string number, string city, string state, string zip)
        {
            string s = Fold(street), n = Fold(number), c = Fold(city), u = Fold(state);
            string z = (zip ?? "").Replace("-", "").Trim();
            return Addresses.Where(a =>
                (s.Length == 0 || Fold(a.Street).Contains(s)) &&
                (n.Length == 0 || Fold(a.HouseNumber) == n) &&
                (c.Length == 0 || Fold(a.City) == c) &&
                (u.Length == 0 || Fold(a.State) == u) &&
                (z.Length == 0 || a.Zip.Replace("-", "") == z)).ToList();
        }

        /// <summary>
        /// The address nearest the point, or null when none lies within toleranceKm.
        /// </summary>
        public TableAddress Nearest(double lat, double lng, double toleranceKm)
        {
            var best = Addresses.OrderBy(a => DistanceKm(lat, lng, a.Lat, a.Lng)).FirstOrDefault();
            if (best == null || DistanceKm(lat, lng, best.Lat, best.Lng) > toleranceKm) return null;
            return best;
        }

        /// <summary>
        /// Great-circle distance in km.
        /// </summary>
        public static double DistanceKm(double lat1, double lng1, double lat2, double lng2)
        {
            const double R = 6371.0;
            double dLat = (lat2 - lat1) * Math.PI / 180, dLng = (lng2 - lng1) * Math.PI / 180;
            double h = Math.Sin(dLat / 2) * Math.Sin(dLat / 2) +
                       Math.Cos(lat1 * Math.PI / 180) * Math.Cos(lat2 * Math.PI / 180) * Math.Sin(dLng / 2) * Math.Sin(dLng / 2);
            return 2 * R * Math.Asin(Math.Min(1, Math.Sqrt(h)));
        }
    }
}
