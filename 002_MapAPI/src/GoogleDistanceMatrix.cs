/*
 * Computes travel distance and time from many origins to one destination with the Google Distance
 * Matrix web service, then returns the results ranked. GetDistances packs the origins into as few
 * request URLs as the length and per-request coordinate limits allow. It downloads each URL in
 * turn, pausing between requests. It maps each response row back to its origin key by position,
 * and sorts the rows by duration and then by distance. Any failure returns null, whether a non-OK
 * service status or an exception. The lower-case classes only mirror the JSON shape that the
 * serializer reads.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Runtime.Serialization.Json;
using System.Threading;
using System.Threading.Tasks;

namespace MapAPI
{
    public sealed class GoogleDistanceMatrix
    {
        /// <summary>
        /// Placeholders: {0} is a pipe-separated origin list, {1} the destination, {2} the travel
        /// mode and {3} the language; units are fixed to metric.
        /// </summary>
        const string googleWebAddress = "http://maps.googleapis.com/maps/api/distancematrix/json?v=3.25&key=YOUR_API_KEY&origins={0}&destinations={1}&mode={2}&language={3}&units=metric&sensor=false";

        /// <summary>
        /// A batch is flushed once the full URL would reach 1536 characters or already holds 100
        /// origins.
        /// </summary>
        const int maxLength = 1536;
        const int maxCoords = 100;

        private GoogleDistanceMatrix() { }

        public static async Task<List<DistanceMatrixRow>> GetDistances(Dictionary<int, LatLng> origins, LatLng destination, DistanceMatrix.Mode mode, string language)
        {
            try
            {
                List<string> lRequestUrls = new List<string>();
                List<DistanceMatrixRow> lRows = new List<DistanceMatrixRow>();
                int index = 0;
                int batchNum = 0;
                // Pause between consecutive requests, in seconds.
                int waitSec = 5;
                string wOrigins = "";
                string wDestination = "";
                string wCoord = "";
                int k = 0;

                // Five decimals with a '.' separator whatever the current culture, e.g. 48.1371234
                // becomes "48.13712".
                wDestination = string.Format(CultureInfo.InvariantCulture, "{0:#0.00000},{1:#0.00000}", destination.Lat, destination.Lng);

                foreach (LatLng coord in origins.Values)
                {
                    // A leading '|' is added only when the batch already holds an origin, so the
                    // list never starts with a separator.
                    wCoord = (wOrigins.Length > 0 ? "|" : "") + string.Format(CultureInfo.InvariantCulture, "{0:#0.00000},{1:#0.00000}", coord.Lat, coord.Lng);

                    // With 250 short coordinates the count limit triggers at the 101st and 201st,
                    // giving batches of 100, 100 and 50 and so three URLs.
                    if (string.Format(googleWebAddress, wOrigins + wCoord, wDestination, mode, language).Length >= maxLength || batchNum >= maxCoords)
                    {
                        // the string of web-address is too long! the webadress is limited...
                        // or
                        // the order of the points is maximum 100 points!
                        // ---------------------------------------------------------------

                        lRequestUrls.Add(string.Format(googleWebAddress, wOrigins, wDestination, mode, language));
                        // The coordinate that did not fit starts the next batch, so it is counted
                        // as 1 rather than dropped.
                        wOrigins = string.Format(CultureInfo.InvariantCulture, "{0:#0.00000},{1:#0.00000}", coord.Lat, coord.Lng);
                        batchNum = 1;
                    }
                    else
                    {
                        wOrigins = wOrigins + wCoord;
                        batchNum++;
                    }
                }

                // finalize the string of the web-address
                if (wOrigins.Length > 0)
                    lRequestUrls.Add(string.Format(googleWebAddress, wOrigins, wDestination, mode, language));

                // submit the string of the web-address
                if (lRequestUrls.Count > 0)
                {
                    // Counters are reused here: index walks the origins across all batches and
                    // batchNum counts requests already sent.
                    index = 0;
                    batchNum = 0;
                    foreach (string requestUrl in lRequestUrls)
                    {
                        using (WebClient web = new WebClient())
                        {
                            byte[] lJson = await web.DownloadDataTaskAsync(requestUrl);
                            using (MemoryStream ms = new MemoryStream(lJson))
                            {
                                DistanceMatrixResponse lGoogleResponse = (DistanceMatrixResponse)new DataContractJsonSerializer(typeof(DistanceMatrixResponse)).ReadObject(ms);
                                // A single non-OK response discards the rows gathered from earlier
                                // batches.
                                if (lGoogleResponse.status != "OK")
                                {
                                    return null;
                                }

                                // merge result
                                for (k = 0; k < lGoogleResponse.rows.Count; k++)
                                {
                                    // Only elements[0] is read because each request has one
                                    // destination; index still advances on skipped rows so later
                                    // rows stay aligned with their origins.
                                    if (lGoogleResponse.rows[k].elements[0].status != "OK")
                                    {
                                        index++;
                                        continue;
                                    }
                                    DistanceMatrixRow lNewRow = new DistanceMatrixRow();
                                    // The row's position maps back to the origin key, which
                                    // assumes origins enumerates in the same order as when the
                                    // URLs were built.
                                    lNewRow.Id = origins.ElementAt(index).Key;
                                    lNewRow.Distance = lGoogleResponse.rows[k].elements[0].distance.value;
                                    lNewRow.Duration = lGoogleResponse.rows[k].elements[0].duration.value;
                                    lNewRow.Rank = 0;
                                    lRows.Add(lNewRow);
                                    index++;
                                }
                            }
                        }

                        // thread sleep
                        batchNum++;

                        // No sleep follows the last request; three URLs mean two 5-second pauses.
                        if (batchNum < lRequestUrls.Count)
                        {
                            Thread.Sleep(waitSec * 1000);
                        }
                    }
                }

                // sort the response
                List<DistanceMatrixRow> lSorted = lRows.OrderBy(l => l.Duration).ThenBy(l => l.Distance).ToList();
                // Ranks start at 1 in sorted order; equal duration and distance still get distinct
                // ranks.
                int rank = 0;
                foreach (DistanceMatrixRow row in lSorted)
                {
                    rank++;
                    row.Rank = rank;
                }

                // return
                return lSorted;
            }
            catch (Exception)
            {
                // Network, parsing or missing-field errors all end as null, as a bad status does.
                return null;
            }
        }
    }

    /// <summary>
    /// Property names match the JSON keys so DataContractJsonSerializer can fill them by name.
    /// </summary>
    public class DistanceMatrixResponse
    {
        public List<string> destination_addresses { get; set; }
        public List<string> origin_addresses { get; set; }
        public List<row> rows { get; set; }
        public string status { get; set; }
    }

    public class row
    {
        public List<element> elements { get; set; }
    }

    public class element
    {
        public distance distance { get; set; }
        public duration duration { get; set; }
        public string status { get; set; }
    }

    public class distance
    {
        public string text { get; set; }
        public int value { get; set; }
    }

    public class duration
    {
        public string text { get; set; }
        public int value { get; set; }
    }
}
