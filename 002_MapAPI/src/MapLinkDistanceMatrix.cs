/*
 * Computes travel distances and times from many origins to one destination through a
 * route-proximity SOAP service, then ranks the origins. GetDistances walks the origin dictionary
 * and queues one origin-to-destination route per origin. It sends the queue as a batch whenever
 * the queue reaches maxCoords entries or the last origin has been queued. Each answered route
 * becomes a row keyed by its origin's dictionary key, with the duration parsed by ConvertToTime.
 * Rows are then sorted by duration, then distance, and numbered from 1. Any exception discards
 * every row and yields null.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using MapAPI.MapLinkRouteProximity;

namespace MapAPI
{
    /// <summary>
    /// Summary description for MapLinkDistanceMatrix
    /// </summary>
    public sealed class MapLinkDistanceMatrix
    {
        private const string token = "YOUR_MAPLINK_TOKEN";
        /// <summary>
        /// Batch size: at 1, every origin goes in its own call, so N origins make N calls with N-1
        /// pauses between them.
        /// </summary>
        private const int maxCoords = 1;

        private MapLinkDistanceMatrix(){}

        /// <summary>
        /// Gets distances in meters from a list of origins to one destination.
        /// </summary>
        /// <param name="origins">The list of source latitude/longitude values.</param>
        /// <param name="destination">The destination latitude/longitude value.</param>
        /// <param name="mode">The mode of transportation (driving, walking, bicycling). Not sent: the service
        /// routes every request as the fastest route, its only RouteType.</param>
        /// <returns>A list of distances in meters from each origin to the destination.</returns>
        public static async Task<List<DistanceMatrixRow>> GetDistances(Dictionary<int, LatLng> origins, LatLng destination, DistanceMatrix.Mode mode, string language)
        {
            try
            {
                var routeArrayList = new List<MapLinkRouteProximity.RouteArray>();
                List<DistanceMatrixRow> result = new List<DistanceMatrixRow>();
                DistanceMatrixRow row;
                List<RouteTotals> response = null;
      
                // counter counts origins queued so far and detects the last one; total counts rows
                // emitted and indexes into origins to find each row's key.
                int counter = 0;
                int waitMs = 100;
                int total = 0;
                int i = 0;
                // Only this exact tag is rewritten to the service's language name; any other
                // value, null included, is passed through unchanged.
                if (language == "pt-BR")
                    language = "portugues";

                // Rows are matched to origins by position: ElementAt(total) walks the same
                // unmodified dictionary in the same order as this loop, so the nth row gets the
                // nth origin's key. An empty dictionary skips the loop and returns an empty list.
                foreach (var origin in origins.Values)
                {
                    routeArrayList.Add(new MapLinkRouteProximity.RouteArray() { Origin = new RouteStop() { description = "origin", point = new Point() { x = origin.Lng, y = origin.Lat } },
                        Dest = new RouteStop() { description = "destination", point = new Point() { x = destination.Lng, y = destination.Lat }} 
                    });
                    counter++;
                    // The second test flushes a final partial batch when the origin count is not a
                    // multiple of maxCoords.
                    if (routeArrayList.Count == maxCoords || counter == origins.Count)
                    {
                        var ropts = new RouteProximityOptions()
                        {
                            language = language,
                            routeDetails = new RouteDetails()
                            {
                                descriptionType = 1,
                                routeType = RouteType.FASTEST,
                                optimizeRoute = false
                            },
                            vehicle = new Vehicle() { tankCapacity = 0, averageConsumption = 0, fuelPrice = 0, averageSpeed = 0, tollFeeCat = 0 }
                        };

                        using (var routeProx = new RouteProximitySoapClient())
                        {
                            // Reset before each call so an empty answer falls into the
                            // zero-filled branch below.
                            response = new List<RouteTotals>();
                            // If the call faults, reading Result inside the continuation
                            // throws, and that surfaces at this await: the whole call gives null.
                            await Task<List<RouteTotals>>.Factory.FromAsync(routeProx.BeginGetRouteProximityTotalsBatch, routeProx.EndGetRouteProximityTotalsBatch, routeArrayList, ropts, token, null).
                                ContinueWith((completedTask) =>
                                {
                                    response = completedTask.Result;
                                });

                            if (response.Count > 0)
                            {
                                foreach (var routeTotals in response)
                                {
                                    // totalDistance is scaled by 1000 and rounded to an integer,
                                    // e.g. 12.3456 becomes 12346. If the service returns more
                                    // totals than were queued, ElementAt runs past the dictionary
                                    // and the whole call returns null.
                                    row = new DistanceMatrixRow() { Id = origins.ElementAt(total).Key, Distance = Convert.ToInt32(routeTotals.totalDistance*1000), Duration = ConvertToTime(routeTotals.totalTime), Rank = 0 };
                                    result.Add(row);
                                    total++;
                                }
                            }
                            else
                            {
                                // An empty batch still emits one row per queued origin
                                // with zero distance and duration, keeping total aligned with
                                // later batches; such rows sort first in the ranking.
                                for (int x = 0; x < routeArrayList.Count; x++)
                                {
                                    row = new DistanceMatrixRow() { Id = origins.ElementAt(total).Key, Distance = 0, Duration = 0, Rank = 0 };
                                    result.Add(row);
                                    total++;
                                }
                            }
                        }

                        routeArrayList.Clear();
                        // Pauses waitMs (100 ms) between batches, but not after the last batch.
                        if (counter < origins.Count)
                            System.Threading.Thread.Sleep(waitMs);
                    }                    
                }
      
                // LINQ orderby is stable, so rows with equal duration and distance keep their
                // origin order.
                var newResult = (from l in result
                                orderby l.Duration, l.Distance
                                select l).ToList();

                // Ranks run from 1 to n in sorted order; rows that tie still get distinct
                // consecutive ranks.
                i = 0;
                foreach (DistanceMatrixRow temp in newResult)
                {
                    i = i + 1;
                    temp.Rank = i;
                }
                return newResult;
            }
            catch (Exception)
            {return null;}
        }

        /// <summary>
        /// Converts string time format (Ex.: P0YT00H07M33S) to seconds
        /// </summary>
        /// <param name="value">string time</param>
        /// <returns>seconds</returns>
        private static int ConvertToTime(string value)
        {
            try
            {
                // Removing every P and splitting on T separates the date part from the time part,
                // which keeps the date's M (months) apart from the time's M (minutes). A string
                // without a T makes part[1] throw, and like a null input or a non-integer field,
                // this falls to the catch and yields 0.
                var part = value.Replace("P", "").Split(new char[] { 'T' });
                var d = part[0];
                var t = part[1];

                var index = 0;
                int years = 0, months = 0, days = 0;
                int hours = 0, minutes = 0, seconds = 0;

                // Each unit is read the same way: the digits before its letter are parsed, and the
                // string is cut just past that letter. A unit that appears out of Y, M, D or H, M,
                // S order leaves extra characters in the parsed text, which fails and returns 0.
                index = d.IndexOf("Y");
                if (index >= 0)
                {
                    years = Convert.ToInt32(d.Substring(0, index));
                    d = d.Substring(index + 1);
                }

                index = d.IndexOf("M", StringComparison.Ordinal);
                if (index >= 0)
                {
                    months = Convert.ToInt32(d.Substring(0, index));
                    d = d.Substring(index + 1);
                }

                index = d.IndexOf("D");
                if (index >= 0)
                {
                    days = Convert.ToInt32(d.Substring(0, index));
                    d = d.Substring(index + 1);
                }

                index = t.IndexOf("H");
                if (index >= 0)
                {
                    hours = Convert.ToInt32(t.Substring(0, index));
                    t = t.Substring(index + 1);
                }

                index = t.IndexOf("M");
                if (index >= 0)
                {
                    minutes = Convert.ToInt32(t.Substring(0, index));
                    t = t.Substring(index + 1);
                }

                index = t.IndexOf("S");
                if (index >= 0)
                {
                    seconds = Convert.ToInt32(t.Substring(0, index));
                    t = t.Substring(index + 1);
                }

                // For P0YT00H07M33S, the time part 00H07M33S gives 0 hours, 7 minutes and 33
                // seconds, so 0 + 420 + 33 = 453.
                return (hours * 60 * 60) + (minutes * 60) + seconds;
            }
            catch (Exception)
            {
               return 0; 
            }        
        }
        

    }
}
