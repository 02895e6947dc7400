// Stand-in for Enterprise Library's logging configuration section (Microsoft.Practices.EnterpriseLibrary.Logging
// .Configuration.LoggingSettings), which is not served. It reads the parts of the section that say where entries go:
//   <loggingConfiguration defaultCategory="General">
//     <listeners><add name="General File" fileName="logs\General.log" /></listeners>
//     <categorySources><add name="General"><listeners><add name="General File" /></listeners></add></categorySources>
//   </loggingConfiguration>
using System.Collections.Generic;
using System.Configuration;
using System.Xml;

namespace Microsoft.Practices.EnterpriseLibrary.Logging.Configuration
{
    public class LoggingSettings : IConfigurationSectionHandler
    {
        private readonly Dictionary<string, string> listenerFiles = new Dictionary<string, string>();
        private readonly Dictionary<string, List<string>> categoryListeners = new Dictionary<string, List<string>>();
        private string defaultCategory;

        public object Create(object parent, object configContext, XmlNode section)
        {
            LoggingSettings settings = new LoggingSettings();
            settings.defaultCategory = section.Attributes["defaultCategory"] != null ? section.Attributes["defaultCategory"].Value : null;
            foreach (XmlElement listener in section.SelectNodes("listeners/add"))
                if (listener.HasAttribute("fileName"))
                    settings.listenerFiles[listener.GetAttribute("name")] = listener.GetAttribute("fileName");
            foreach (XmlElement source in section.SelectNodes("categorySources/add"))
            {
                List<string> names = new List<string>();
                foreach (XmlElement listener in source.SelectNodes("listeners/add"))
                    names.Add(listener.GetAttribute("name"));
                settings.categoryListeners[source.GetAttribute("name")] = names;
            }
            return settings;
        }

        /// <summary>
        /// The files of the listeners of the category, or of the default category when the category has no source.
        /// </summary>
        internal IEnumerable<string> FileNames(string category)
        {
            List<string> names;
            if (!categoryListeners.TryGetValue(category, out names) && (defaultCategory == null || !categoryListeners.TryGetValue(defaultCategory, out names)))
                yield break;
            foreach (string name in names)
                if (listenerFiles.ContainsKey(name))
                    yield return listenerFiles[name];
        }
    }
}
