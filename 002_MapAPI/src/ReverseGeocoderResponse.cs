/*
 * Reverse-geocoding result: one Address plus a Geocoder.StatusCode text.
 */
namespace MapAPI
{
    public class ReverseGeocoderResponse
    {
        public Address Address { get; set; }

        public string Status { get; set; }
    }
}
