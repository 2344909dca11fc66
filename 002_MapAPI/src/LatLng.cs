/*
 * Latitude and longitude pair, stored as single-precision floats.
 */
namespace MapAPI
{
    public class LatLng
    {
        public LatLng()
        {
        }

        public LatLng(float lat, float lng)
        {
            this.Lat = lat;
            this.Lng = lng;
        }

        public float Lat { get; set; }

        public float Lng { get; set; }
    }
}
