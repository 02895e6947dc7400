// Stand-in for Amazon.RegionEndpoint of the AWS SDK (not served): only the region's name is kept.
namespace Amazon
{
    public class RegionEndpoint
    {
        private RegionEndpoint(string systemName)
        {
            SystemName = systemName;
        }

        public string SystemName { get; private set; }

        public static RegionEndpoint GetBySystemName(string systemName)
        {
            return new RegionEndpoint(systemName);
        }
    }
}
