/*
 * Static front end that sends a distance-matrix request to one of two backends, chosen by a
 * process-wide Provider setting. Callers set Provider once and then call GetDistanceMatrix, which
 * forwards the origins, destination, mode and language unchanged to the chosen backend.
 */
namespace MapAPI
{
    using System;
    using System.Collections.Generic;
    using System.Threading.Tasks;

    public sealed class DistanceMatrix
    {
        /// <summary>
        /// Shared by all callers, so changing Provider affects every later request in the process.
        /// </summary>
        private static Providers provider = Providers.MapLink;

        private DistanceMatrix()
        {
        }

        public enum Avoid
        {
            tolls,
            highways
        }

       

        public enum Mode
        {
            driving,
            walking,
            bicycling
        }

        public enum Providers
        {
            Google = 1,
            MapLink = 2
        }

        public enum Units
        {
            metric,
            imperial
        }

        

        public static Providers Provider
        {
            get
            {
                return provider;
            }
            set
            {
                provider = value;
            }
        }
      

        /// <summary>
        /// Forwards to the MapLink backend or the Google backend. Any other Providers value, such
        /// as one cast from an integer, falls through to Google. Any exception thrown by the
        /// backend is swallowed and the task returns null, so callers must check for null.
        /// </summary>
        public static async Task<List<DistanceMatrixRow>> GetDistanceMatrix(Dictionary<int, LatLng> origins, LatLng destination, Mode mode, string language)
        {
            try
            {
                switch (DistanceMatrix.Provider)
                {
                    case Providers.MapLink:
                        
                        return await MapLinkDistanceMatrix.GetDistances(origins, destination, mode, language);
                        
                    case Providers.Google:

                        return await GoogleDistanceMatrix.GetDistances(origins, destination, mode, language);

                    default:

                        return await GoogleDistanceMatrix.GetDistances(origins, destination, mode, language);


                }

            }
            catch (Exception e)
            {

                return null;
            }
        }
               
    }
}
