// Stand-in for Enterprise Library's container (Microsoft.Practices.EnterpriseLibrary.Common.Configuration), which is
// not served: it hands out the one service the project asks it for, a LogWriter built from the application's
// loggingConfiguration section.
using System;
using Microsoft.Practices.EnterpriseLibrary.Logging;

namespace Microsoft.Practices.EnterpriseLibrary.Common.Configuration
{
    public class EnterpriseLibraryContainer
    {
        private static readonly EnterpriseLibraryContainer current = new EnterpriseLibraryContainer();

        public static EnterpriseLibraryContainer Current
        {
            get { return current; }
        }

        public T GetInstance<T>()
        {
            if (typeof(T) == typeof(LogWriter))
                return (T)(object)new LogWriter();
            throw new InvalidOperationException("No instance of " + typeof(T).FullName + " is configured.");
        }
    }
}
