/*
 * One distance-matrix result: distance, duration, an Id and a rank.
 */
namespace MapAPI
{
    public class DistanceMatrixRow
    {
        public int Distance { get; set; }

        public int Duration { get; set; }

        public int Id { get; set; }

        public int Rank { get; set; }
    }
}
