// Stand-in for the MapLink web services (AddressFinder and RouteProximity), outside SOAP servers
// that 002_MapAPI calls and that cannot be reached here. It answers the three operations the
// program uses - findAddress, getAddress and GetRouteProximityTotalsBatch - from the small address
// table it ships (addresses.csv), on the loopback address given on its command line.
// Usage: mono MapLinkServer.exe [http://127.0.0.1:8733/] [addresses.csv]
using System;
using System.IO;
using System.Threading;

namespace MapLinkServer
{
    public class Program
    {
        public static int Main(string[] args)
        {
            string prefix = args.Length > 0 ? args[0] : "http://127.0.0.1:8733/";
            string path = args.Length > 1 ? args[1] : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "addresses.csv");
            try
            {
                var table = new AddressTable(path);
                var service = new MapLinkService(prefix, table);
                service.Start();
                Console.WriteLine("MapLink (substituto) atendendo em {0} com {1} endereços de {2}", prefix, table.Addresses.Count, path);
                new ManualResetEvent(false).WaitOne();
                return 0;
            }
            catch (Exception e)
            {
                Console.Error.WriteLine(e.Message);
                return 1;
            }
        }
    }
}
