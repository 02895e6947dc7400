using System.Collections.Generic;
using System.Threading;

namespace Calritro.UtilityServices.EmailManagerNew
{
    public static class ThreadListExtensions
    {
        /// <summary>
        /// Waits until every thread of the list has ended.
        /// </summary>
        public static void WaitAll(this List<Thread> threads)
        {
            foreach (Thread thread in threads)
            {
                thread.Join();
            }
        }
    }
}
