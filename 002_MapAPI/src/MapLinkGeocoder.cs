/*
 * Performs forward and reverse geocoding through an address-finder SOAP service. Geocode sends a
 * street address with search options and copies each returned location into the response's address
 * list. ReverseGeocode sends a longitude/latitude point and copies the single returned address.
 * Both build their response object up front with ERROR status and hand it the same list or address
 * they later fill. They write OK back only after mapping finishes, so any exception returns ERROR
 * together with whatever had been filled in so far.
 */
using System;
using System.Collections.Generic;
using System.Threading.Tasks;
using MapAPI.MapLinkAddressFinder;

namespace MapAPI
{
    public class MapLinkGeocoder
    {
        private const string token = "YOUR_MAPLINK_TOKEN";

        private MapLinkGeocoder()
        {
        }

        /// <summary>
        /// Geocodes the address specified
        /// </summary>
        /// <param name="Street">Street Name</param>
        /// <param name="StreetNum">Street Number</param>
        /// <param name="City">City Name</param>
        /// <param name="Code">Zip/Postal Code</param>
        /// <param name="State">State Abbreviation (Use LS for Liechtenstein)</param>
        /// <param name="Country">Two character ISO Code.</param>
        public static async Task<GeocoderResponse> Geocode(string Street, string StreetNum, string City, string Code, string State, string Country)
        {
            var status = Geocoder.StatusCode.ERROR;
            var addressList = new List<Address>();
            GeocoderResponse wsGeoCode = new GeocoderResponse();
            wsGeoCode.Status = status;
            wsGeoCode.Addresses = addressList;

            MapAPI.MapLinkAddressFinder.Address address;

            try
            {
                address = new MapAPI.MapLinkAddressFinder.Address()
                {
                    street = Street,
                    houseNumber = StreetNum,
                    zip = Code,
                    city = new MapAPI.MapLinkAddressFinder.City { name = City, state = State }
                };

                // Requests page 1 at 10 records per page, with phonetic matching turned on inside
                // an exact-match search.
                var option = new MapAPI.MapLinkAddressFinder.AddressOptions()
                {
                    usePhonetic = true,
                    searchType = SearchType.EXACT_MATCH,
                    resultRange = new ResultRange { pageIndex = 1, recordsPerPage = 10 }
                };

                using (AddressFinderSoapClient find = new AddressFinderSoapClient())
                {
                    AddressInfo response = null;

                    // The continuation sets status to OK only after reading Result; a faulted call
                    // throws there, the await rethrows it, and the catch returns ERROR.
                    await Task<AddressInfo>.Factory.FromAsync(find.BeginfindAddress, find.EndfindAddress, address, option, token, null).
                        ContinueWith((completedTask) =>
                        {
                            response = completedTask.Result;
                            status = Geocoder.StatusCode.OK;
                        });

                    // A recordCount of 0 still returns OK with an empty list, which tells no match
                    // apart from a failed call. A null response, or a location lacking address,
                    // city or point, throws here or below. The caller then gets ERROR with the
                    // addresses mapped so far, since wsGeoCode already holds addressList.
                    if (response.recordCount > 0)
                    {
                        Address addressFound;
                        foreach (var addr in response.addressLocation)
                        {
                            addressFound = new Address();
                            addressFound.Street = addr.address.street;
                            addressFound.StreetNumber = addr.address.houseNumber;
                            addressFound.Region = addr.address.district;
                            addressFound.Code = addr.address.zip;
                            addressFound.City = addr.address.city.name;
                            addressFound.State = addr.address.city.state;
                            addressFound.Country = "";
                            // Six fixed decimals in the current culture, e.g. -23.5505199 becomes
                            // -23.550520; y is latitude and x is longitude, matching how
                            // ReverseGeocode builds its point.
                            addressFound.Lat = String.Format("{0:#0.000000}", addr.point.y);
                            addressFound.Lng = String.Format("{0:#0.000000}", addr.point.x);
                            addressList.Add(addressFound);
                        }
                    }

                    // Writing status back here, rather than inside the continuation, is what keeps
                    // ERROR on every exception raised before this point.
                    wsGeoCode.Status = status;
                    wsGeoCode.Addresses = addressList;
                    return wsGeoCode;
                }
            }
            catch (Exception) 
            {
                return wsGeoCode;
            }
        }

        public static async Task<ReverseGeocoderResponse> ReverseGeocode(double latitude, double longitude)
        {
            string status = Geocoder.StatusCode.ERROR;
            Address address = new Address();
            ReverseGeocoderResponse wsGeoCode = new ReverseGeocoderResponse();
            wsGeoCode.Status = status;
            wsGeoCode.Address = address;

            try
            {
                // The service takes x as longitude and y as latitude, so the values are swapped
                // relative to the parameter order.
                MapAPI.MapLinkAddressFinder.Point point = new MapAPI.MapLinkAddressFinder.Point()
                {
                    x = longitude,
                    y = latitude
                };

                using (AddressFinderSoapClient find = new AddressFinderSoapClient())
                {
                    AddressLocation response = null;

                    await Task<AddressLocation>.Factory.FromAsync(find.BegingetAddress, find.EndgetAddress, point, token, 5.0, null).
                        ContinueWith((completedTask) =>
                        {
                            response = completedTask.Result;
                            status = Geocoder.StatusCode.OK;
                        });

                    // A null response or a missing city throws here. Because wsGeoCode.Address is
                    // this same object, the caller then gets ERROR with the fields set before the
                    // failure.
                    address.Street = response.address.street;
                    address.StreetNumber = response.address.houseNumber;
                    address.Region = response.address.district;
                    address.Code = response.address.zip;
                    address.City = response.address.city.name;
                    address.State = response.address.city.state;
                    address.Country = "";
                    // Same six-decimal, culture-dependent formatting as in Geocode.
                    address.Lat = String.Format("{0:#0.000000}", response.point.y);
                    address.Lng = String.Format("{0:#0.000000}", response.point.x);

                    wsGeoCode.Status = status;
                    wsGeoCode.Address = address;
                    return wsGeoCode;
                }
            }
            catch (Exception)
            {
                return wsGeoCode;
            }
        }
    }
}
