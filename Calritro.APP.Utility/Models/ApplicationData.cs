/*
 * Input to AppManager's login and logout URL builders; ApplicationID 0 selects the central login
 * site.
 */
namespace Calritro.APP.Utility.Models
{
    public class ApplicationData
    {
        public int ApplicationID { get; set; }
        public string QueryString { get; set; }
        public long UserID { get; set; }
        public string FromUrl { get; set; }
    }
}
