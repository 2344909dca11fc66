/*
 * Turns address parts into coordinates and coordinates into an address through the Google
 * Geocoding web service. Geocode and ReverseGeocode follow the same path. Each builds a request
 * URL and downloads the JSON. It parses the JSON into the lower-case mirror classes. It then
 * flattens each result's address components into an Address by their first type tag. Both methods
 * first build a response with ERROR status and fill it only after a successful parse. Any
 * exception therefore yields that preset response instead of throwing. Geocode returns every
 * result, while ReverseGeocode keeps only the first.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Globalization;
using System.Threading.Tasks;
using MapAPI;
using System.Runtime.Serialization.Json;

namespace MapAPI
{
    /// <summary>
    /// Top-level shape of the geocoding JSON; names follow the JSON keys so the serializer can fill
    /// them.
    /// </summary>
    public class GoogleGeocoderResponse
    {
        public string status { get; set; }
        public List<results> results { get; set; }
    }

    public class results
    {
        public string formatted_address { get; set; }
        public geometry geometry { get; set; }
        public List<string> types { get; set; }
        public List<address_component> address_components { get; set; }
        public bool partial_match { get; set; }
    }

    public class geometry
    {
        public string location_type { get; set; }
        public location location { get; set; }
    }

    public class location
    {
        /// <summary>
        /// Coordinates are kept as strings and copied into Address unchanged, without numeric
        /// parsing.
        /// </summary>
        public string lat { get; set; }
        public string lng { get; set; }
    }

    public class address_component
    {
        public string long_name { get; set; }
        public string short_name { get; set; }
        public List<string> types { get; set; }
    }

    public sealed class GoogleGeocoder
    {
        /// <summary>
        /// Reverse lookup template; {0} and {1} take latitude and longitude.
        /// </summary>
        const string googleWebAddress = "http://maps.googleapis.com/maps/api/geocode/json?v=3.25&key=YOUR_API_KEY&latlng={0},{1}&sensor=false";
        /// <summary>
        /// Forward lookup template; {0} is the escaped search text and {1} a region bias, filled
        /// from the country argument.
        /// </summary>
        const string googleWebAddressByAddress = "http://maps.googleapis.com/maps/api/geocode/json?v=3.25&key=YOUR_API_KEY&address={0}&region={1}&sensor=false";

        private GoogleGeocoder() { }

        public static async Task<GeocoderResponse> Geocode(string street, string streetNum, string city, string code, string state, string country)
        {
            // The response starts with ERROR status and shares lAddresses, so anything added
            // before an exception is still present in the returned response.
            string status = Geocoder.StatusCode.ERROR;
            List<Address> lAddresses = new List<Address>();
            GeocoderResponse response = new GeocoderResponse()
            {
                Status = status,
                Addresses = lAddresses
            };

            try
            {
                string wSearchStr = string.Empty;
                // Street is taken as is; each later part is appended with a comma only when
                // non-empty. Street "Main St", number "5", city "", code "12345", state "" and
                // country "US" give "Main St,5,12345,US". A null part throws and ends in the
                // catch.
                wSearchStr = street;
                wSearchStr += streetNum.Length > 0 ? "," + streetNum : "";
                wSearchStr += city.Length > 0 ? "," + city : "";
                wSearchStr += code.Length > 0 ? "," + code : "";
                wSearchStr += state.Length > 0 ? "," + state : "";
                wSearchStr += country.Length > 0 ? "," + country : "";

                using (WebClient web = new WebClient())
                {
                    // Both values are URI-escaped so commas, spaces and non-ASCII text survive in
                    // the query string.
                    byte[] lJson = await web.DownloadDataTaskAsync(string.Format(googleWebAddressByAddress, Uri.EscapeDataString(wSearchStr), Uri.EscapeDataString(country)));
                    using (MemoryStream ms = new MemoryStream(lJson))
                    {
                        GoogleGeocoderResponse lGoogleResponse = (GoogleGeocoderResponse)new DataContractJsonSerializer(typeof(GoogleGeocoderResponse)).ReadObject(ms);
                        status = lGoogleResponse.status;
                        // Addresses are gathered only for OK, compared case-insensitively; any
                        // other service status is passed through with an empty list.
                        if (lGoogleResponse.status.Equals(Geocoder.StatusCode.OK, StringComparison.InvariantCultureIgnoreCase))
                        {
                            foreach (results result in lGoogleResponse.results)
                            {
                                // These fields are declared inside the result loop, so each result
                                // starts from empty values.
                                string wStreet = "";
                                string wStreetNumber = "";
                                string wRegion = "";
                                string wCode = "";
                                string wCity = "";
                                string wState = "";
                                string wCountry = "";
                                string wLatitude = "";
                                string wLongitude = "";
                                // Only the first type tag of each component is checked, and a
                                // later component with the same tag overwrites an earlier one.
                                foreach (address_component addr in result.address_components)
                                {
                                    if (addr.types[0] == "street_number")
                                        wStreetNumber = addr.short_name;
                                    if (addr.types[0] == "route")
                                        wStreet = addr.long_name;
                                    if (addr.types[0] == "neighborhood")
                                        wRegion = addr.short_name;
                                    if (addr.types[0] == "locality")
                                        wCity = addr.short_name;
                                    if (addr.types[0] == "administrative_area_level_1")
                                        wState = addr.short_name;
                                    if (addr.types[0] == "country")
                                        wCountry = addr.short_name;
                                    // Both prefix and full postal codes go into Code, so whichever
                                    // appears last wins.
                                    if (addr.types[0] == "postal_code_prefix" || addr.types[0] == "postal_code")
                                        wCode = addr.short_name;
                                }
                                wLatitude = result.geometry.location.lat;
                                wLongitude = result.geometry.location.lng;

                                Address location = new Address();
                                location.Street = wStreet;
                                location.StreetNumber = wStreetNumber;
                                location.Region = wRegion;
                                location.Code = wCode;
                                location.City = wCity;
                                location.State = wState;
                                location.Country = wCountry;
                                location.Lat = wLatitude;
                                location.Lng = wLongitude;
                                lAddresses.Add(location);
                            }
                        }

                        // response
                        response.Status = status;
                        // Status now carries the service's own text, not the ERROR preset.
                        response.Addresses = lAddresses;
                        return response;
                    }
                }
            }
            catch (Exception)
            {
                // Returns the preset response, whose status stays ERROR because Status is assigned
                // only after parsing succeeds.
                return response;
            }
        }

        /// <summary>
        /// Fills a single Address from the first result. On an OK status with no results, the
        /// service status is returned with the Address left as first created.
        /// </summary>
        public static async Task<ReverseGeocoderResponse> ReverseGeocode(double latitude, double longitude)
        {
            string status = Geocoder.StatusCode.ERROR;
            Address location = new Address();
            ReverseGeocoderResponse response = new ReverseGeocoderResponse()
            {
                Status = status,
                Address = location
            };

            try
            {
                // The coordinates in the download below use the invariant culture so that a
                // culture with a decimal comma cannot corrupt the latlng parameter.
                using (WebClient web = new WebClient())
                {
                    // Coordinates are formatted with the invariant culture.
                    byte[] lJson = await web.DownloadDataTaskAsync(string.Format(CultureInfo.InvariantCulture, googleWebAddress, latitude, longitude));
                    using (MemoryStream ms = new MemoryStream(lJson))
                    {
                        GoogleGeocoderResponse lGoogleResponse = (GoogleGeocoderResponse)new DataContractJsonSerializer(typeof(GoogleGeocoderResponse)).ReadObject(ms);
                        status = lGoogleResponse.status;
                        // The count check guards the results[0] access below.
                        if (lGoogleResponse.status.Equals(Geocoder.StatusCode.OK, StringComparison.InvariantCultureIgnoreCase) && lGoogleResponse.results.Count > 0)
                        {
                            results result = lGoogleResponse.results[0];

                            string wStreet = "";
                            string wStreetNumber = "";
                            string wRegion = "";
                            string wCode = "";
                            string wCity = "";
                            string wState = "";
                            string wCountry = "";
                            string wLatitude = "";
                            string wLongitude = "";

                            foreach (address_component addr in result.address_components)
                            {
                                // Same component mapping as in Geocode: first type tag only, later
                                // matches overwrite earlier ones.
                                if (addr.types[0] == "street_number")
                                    wStreetNumber = addr.short_name;
                                if (addr.types[0] == "route")
                                    wStreet = addr.long_name;
                                if (addr.types[0] == "neighborhood")
                                    wRegion = addr.short_name;
                                if (addr.types[0] == "locality")
                                    wCity = addr.short_name;
                                if (addr.types[0] == "administrative_area_level_1")
                                    wState = addr.short_name;
                                if (addr.types[0] == "country")
                                    wCountry = addr.short_name;
                                if (addr.types[0] == "postal_code_prefix" || addr.types[0] == "postal_code")
                                    wCode = addr.short_name;
                            }
                            wLatitude = result.geometry.location.lat;
                            wLongitude = result.geometry.location.lng;

                            location.Street = wStreet;
                            location.StreetNumber = wStreetNumber;
                            location.Region = wRegion;
                            location.Code = wCode;
                            location.City = wCity;
                            location.State = wState;
                            location.Country = wCountry;
                            location.Lat = wLatitude;
                            location.Lng = wLongitude;
                        }

                        // response
                        response.Status = status;
                        // The Address object is the one created at the start, filled in place, so
                        // reassigning it changes nothing but keeps the intent explicit.
                        response.Address = location;
                        return response;
                    }
                }
            }
            catch (Exception)
            {
                // On any exception the caller gets ERROR status with the Address as it stood.
                return response;
            }
        }
    }
}
