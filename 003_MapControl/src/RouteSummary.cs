namespace MapControl
{
    /// <summary>
    /// What the page reports through RouteCompletedEvent once a route is drawn, in JSON:
    /// {"Distance": metres, "Duration": seconds}.
    /// </summary>
    public class RouteSummary
    {
        public int Distance { get; set; }

        public int Duration { get; set; }
    }
}
