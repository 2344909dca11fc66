namespace MapControl
{
    /// <summary>
    /// The visible area of the map, as getMapBounds returns it in JSON: {"SouthWest": {..}, "NorthEast": {..}}.
    /// </summary>
    public class MapBounds
    {
        public LatLng SouthWest { get; set; }

        public LatLng NorthEast { get; set; }
    }
}
