using System;

namespace MapControl
{
    /// <summary>
    /// One reference marker as AddReferenceMarker keeps it in the control's list.
    /// </summary>
    public class ReferenceInfo
    {
        public Int32 ReferenceID { get; set; }

        public String Reference { get; set; }

        public Int32 TypeID { get; set; }

        public String Type { get; set; }

        public Int32 Icon { get; set; }

        public String AreaType { get; set; }

        public Single Latitude { get; set; }

        public Single Longitude { get; set; }

        public Int32 Radius { get; set; }

        public String PolygonString { get; set; }

        public Int32 RiskID { get; set; }
    }
}
