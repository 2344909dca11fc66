/*
 * Plain data holder for a postal address and its coordinates, kept as strings. FullAddress joins
 * the non-empty parts into one line. Every field starts as an empty string, so FullAddress can
 * leave out unset parts without any null checks.
 */
namespace MapAPI
{
    public class Address
    {
        private string mCity = string.Empty;
        private string mCode = string.Empty;
        private string mCountry = string.Empty;
        private string mLat = string.Empty;
        private string mLng = string.Empty;
        private string mState = string.Empty;
        private string mStreet = string.Empty;
        private string mStreetNumber = string.Empty;
        private string mRegion = string.Empty;

        public string City
        {
            get
            {
                return this.mCity;
            }
            set
            {
                this.mCity = value;
            }
        }

        public string Code
        {
            get
            {
                return this.mCode;
            }
            set
            {
                this.mCode = value;
            }
        }

        public string Country
        {
            get
            {
                return this.mCountry;
            }
            set
            {
                this.mCountry = value;
            }
        }

        /// <summary>
        /// Joins the parts in this order: street, number, region, postal code, city, state,
        /// country. Street is added with no separator, and every later non-empty part is added with
        /// a leading comma and no space. For example, Street "Main", StreetNumber "5", Code "1000",
        /// City "Springfield" and Country "X", with Region and State empty, give
        /// "Main,5,1000,Springfield,X". A part is skipped only when it equals the empty string.
        /// </summary>
        public string FullAddress
        {
            get
            {
                return ((((((((this.Street != "") ? this.Street : "") + ((this.StreetNumber != "") ? ("," + this.StreetNumber) : "")) + ((this.Region != "") ? ("," + this.Region) : "")) + ((this.Code != "") ? ("," + this.Code) : "")) + ((this.City != "") ? ("," + this.City) : "")) + ((this.State != "") ? ("," + this.State) : "")) + ((this.Country != "") ? ("," + this.Country) : ""));
            }
        }

        /// <summary>
        /// Latitude as text, unlike the float fields of LatLng, so callers must parse it before
        /// doing any arithmetic.
        /// </summary>
        public string Lat
        {
            get
            {
                return this.mLat;
            }
            set
            {
                this.mLat = value;
            }
        }

        public string Lng
        {
            get
            {
                return this.mLng;
            }
            set
            {
                this.mLng = value;
            }
        }

        public string State
        {
            get
            {
                return this.mState;
            }
            set
            {
                this.mState = value;
            }
        }

        public string Street
        {
            get
            {
                return this.mStreet;
            }
            set
            {
                this.mStreet = value;
            }
        }

        public string StreetNumber
        {
            get
            {
                return this.mStreetNumber;
            }
            set
            {
                this.mStreetNumber = value;
            }
        }

        public string Region
        {
            get
            {
                return this.mRegion;
            }
            set
            {
                this.mRegion = value;
            }
        }
    }
}
