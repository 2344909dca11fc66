namespace MapControl
{
    /// <summary>
    /// A point as the page and the control exchange it in JSON: {"Lat": .., "Lng": ..}.
    /// </summary>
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
