using System.Collections.Generic;
using System.Threading;

namespace Calritro.UtilityServices.EmailManagerNew
{
    public static class ThreadListExtensions
    {
        /// <summary>
        /// Starts every thread of the list that has not been started and waits until all of them
        /// have ended.
        /// </summary>
        public static void WaitAll(this List<Thread> threads)
        {
            foreach (Thread thread in threads)
            {
                if (thread.ThreadState == ThreadState.Unstarted)
                    thread.Start();
            }
            foreach (Thread thread in threads)
            {
                thread.Join();
            }
        }
    }
}
