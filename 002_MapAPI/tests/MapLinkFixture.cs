using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Xml.Linq;
using MapLinkServer;

namespace MapAPI.Tests
{
    /// <summary>
    /// Starts the MapLink stand-in on a free loopback port. The MapLink clients read their endpoint
    /// addresses once from the configuration file, so the calls run in an application domain whose
    /// configuration is this test's app.config with the endpoints pointed at that port.
    /// </summary>
    public class MapLinkFixture : IDisposable
    {
        readonly MapLinkService service;
        readonly AppDomain domain;
        readonly string configFile = Path.GetTempFileName();

        public MapLinkFixture()
        {
            var probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            int port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            string prefix = "http://127.0.0.1:" + port + "/";

            string baseDir = AppDomain.CurrentDomain.BaseDirectory;
            service = new MapLinkService(prefix, new AddressTable(Path.Combine(baseDir, "addresses.csv")));
            service.Start();

            var config = XDocument.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile);
            foreach (var endpoint in config.Descendants("endpoint"))
                endpoint.SetAttributeValue("address", prefix + (string)endpoint.Attribute("name"));
            config.Save(configFile);
            domain = AppDomain.CreateDomain("MapLinkClients", null, new AppDomainSetup() { ApplicationBase = baseDir, ConfigurationFile = configFile });
        }

        /// <summary>
        /// Runs a test body where the MapLink endpoints reach the stand-in.
        /// </summary>
        public void Run(CrossAppDomainDelegate body)
        {
            domain.DoCallBack(new Guarded() { Body = body }.Run);
        }

        /// <summary>
        /// Stops the stand-in, so the clients' calls fail.
        /// </summary>
        public void StopService()
        {
            service.Stop();
        }

        /// <summary>
        /// Assertion exceptions do not cross application domains: a failure comes back as its text.
        /// </summary>
        [Serializable]
        class Guarded
        {
            public CrossAppDomainDelegate Body;

            public void Run()
            {
                try { Body(); }
                catch (Exception e) { throw new Exception(e.ToString()); }
            }
        }

        public void Dispose()
        {
            AppDomain.Unload(domain);
            service.Stop();
            File.Delete(configFile);
        }
    }
}
