using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using Xunit;

namespace MapAPI.Tests
{
    public class GeocoderTests : IClassFixture<MapLinkFixture>
    {
        readonly MapLinkFixture fixture;

        public GeocoderTests(MapLinkFixture fixture)
        {
            this.fixture = fixture;
        }

        [Fact]
        public void Geocode_FindsAddressOfTable()
        {
            // The body runs in the other application domain, so it reaches no field of this test;
            // Result waits there for the asynchronous call to finish.
            fixture.Run(() =>
            {
                var response = Geocoder.Geocode("Avenida Paulista", "1578", "São Paulo", "", "SP", "BR").Result;

                Assert.Equal("OK", response.Status);
                var address = Assert.Single(response.Addresses);
                Assert.Equal("Avenida Paulista", address.Street);
                Assert.Equal("1578", address.StreetNumber);
                Assert.Equal("Bela Vista", address.Region);
                Assert.Equal("01310-200", address.Code);
                // Lat and Lng come back as text. Both sides are rounded to 4 decimals before they
                // are compared, so a parsed -23.56141 passes as -23.5614.
                Assert.Equal(-23.5614, double.Parse(address.Lat, CultureInfo.CurrentCulture), 4);
                Assert.Equal(-46.6559, double.Parse(address.Lng, CultureInfo.CurrentCulture), 4);
            });
        }

        [Fact]
        public void ReverseGeocode_GivesNearestAddress()
        {
            fixture.Run(() =>
            {
                // The point is a few tens of metres off the geocoded one (-23.5614, -46.6559), so
                // the address expected here is the same one.
                var response = Geocoder.ReverseGeocode(-23.5612, -46.6562).Result;

                Assert.Equal("OK", response.Status);
                Assert.Equal("Avenida Paulista", response.Address.Street);
                Assert.Equal("1578", response.Address.StreetNumber);
                Assert.Equal("São Paulo", response.Address.City);
            });
        }

        [Fact]
        public void ReverseGeocode_FarFromEveryAddress_IsError()
        {
            fixture.Run(() =>
            {
                // A failed lookup still gives an Address object, whose Street is empty rather than
                // null.
                var response = Geocoder.ReverseGeocode(0, 0).Result;

                Assert.Equal("ERROR", response.Status);
                Assert.Equal("", response.Address.Street);
            });
        }

        [Fact]
        public void DistanceMatrix_RanksOriginsByDuration()
        {
            fixture.Run(() =>
            {
                // Praça da Sé (1) lies farther from Avenida Paulista, 1578 than Rua Augusta, 1500 (2).
                var origins = new Dictionary<int, LatLng>
                {
                    { 1, new LatLng(-23.5503f, -46.6339f) },
                    { 2, new LatLng(-23.556f, -46.657f) }
                };

                var rows = DistanceMatrix.GetDistanceMatrix(origins, new LatLng(-23.5614f, -46.6559f), DistanceMatrix.Mode.driving, "pt-BR").Result;

                Assert.Equal(new[] { 2, 1 }, rows.Select(r => r.Id));
                Assert.Equal(new[] { 1, 2 }, rows.Select(r => r.Rank));
                // rows[1] is origin 1, the farther one, because the rows come in rank order.
                Assert.InRange(rows[1].Distance, 2500, 2700);
                // 40 km/h when the vehicle gives no speed: 2.6 km take about 234 s.
                Assert.InRange(rows[1].Duration, 220, 250);
            });

            // A failed service call gives no ranking: the origin is not listed as the nearest.
            using (var down = new MapLinkFixture())
            {
                // This fixture is separate, so stopping its service leaves the shared one running
                // for the other tests.
                down.StopService();
                down.Run(() => Assert.Null(DistanceMatrix.GetDistanceMatrix(new Dictionary<int, LatLng> { { 1, new LatLng(-23.5503f, -46.6339f) } },
                    new LatLng(-23.5614f, -46.6559f), DistanceMatrix.Mode.driving, "pt-BR").Result));
            }
        }
    }
}
