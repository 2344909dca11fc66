/*
 * Static front end for forward and reverse geocoding that dispatches to the MapLink or Google
 * backend according to a shared Provider setting. Both methods return the backend's response
 * unchanged, or null when the backend throws. Geocoder.Provider is separate from
 * DistanceMatrix.Provider, so the two can point at different backends.
 */
namespace MapAPI
{
    using System;
    using System.Threading.Tasks;

    
    public sealed class Geocoder
    {
        /// <summary>
        /// Process-wide and defaults to MapLink; setting it changes the backend for every later
        /// Geocode and ReverseGeocode call.
        /// </summary>
        private static Providers provider = Providers.MapLink;

        private Geocoder()
        {
        }

        public enum Providers
        {
            Google = 1,
            MapLink = 2
        }

        /// <summary>
        /// Status texts of GeocoderResponse and ReverseGeocoderResponse.
        /// </summary>
        public static class StatusCode
        {
            public const string OK = "OK";
            public const string ERROR = "ERROR";
        }

        public static Providers Provider
        {
            get
            {
                return provider;
            }
            set
            {
                provider = value;
            }
        }

        

               
        /// <summary>
        /// The six address parts go to the chosen backend in the same order. Any Providers value
        /// other than MapLink or Google uses Google. Exceptions become a null result rather than a
        /// response with StatusCode.ERROR, so callers must handle both cases.
        /// </summary>
        public static async Task<GeocoderResponse> Geocode(string Street, string StreetNum, string City, string Code, string State, string Country)
        {
            try
            {
                switch (Geocoder.Provider)
                {
                    case Providers.MapLink:
                        
                        return await MapLinkGeocoder.Geocode(Street, StreetNum, City, Code, State, Country);
                        
                    case Providers.Google:
                        return await GoogleGeocoder.Geocode(Street, StreetNum, City, Code, State, Country);

                    default:
                        return await GoogleGeocoder.Geocode(Street, StreetNum, City, Code, State, Country);

                }

            }
            catch (Exception e)
            {

                return null;
            }
        }
               

        /// <summary>
        /// Same dispatch as Geocode: MapLink, Google, or Google for any unknown value. Any
        /// exception thrown by the backend yields null.
        /// </summary>
        public static async Task<ReverseGeocoderResponse> ReverseGeocode(double Latitude, double Longitude)
        {
            try
            {
                switch (Geocoder.Provider)
                {
                    case Providers.MapLink:
                return await MapLinkGeocoder.ReverseGeocode(Latitude, Longitude);

                    case Providers.Google:
                        {
                        return await GoogleGeocoder.ReverseGeocode(Latitude, Longitude);
                        }
                    default:
                        {
                        return await GoogleGeocoder.ReverseGeocode(Latitude, Longitude);
                        }
                   
                }
            }
            catch (Exception e)
            {

                return null;
            }
        }
    }
}
