/*
 * Forward-geocoding result: candidate addresses plus a Geocoder.StatusCode text.
 */
namespace MapAPI
{
    using System.Collections.Generic;

    public class GeocoderResponse
    {
        public List<Address> Addresses { get; set; }

        public string Status { get; set; }
    }
}
