using System.Collections.Generic;

namespace Calritro.APP.Utility.Models
{
    /// <summary>
    /// This is used to retun a list of objects with count in AJAX mode
    /// </summary>
    /// <typeparam name="T"></typeparam>
    public class AJAXReturnList<T>
    {
        /// <summary>
        /// Natural count
        /// </summary>
        public int Count { get; set; }
        /// <summary>
        /// Returned list
        /// </summary>
        public List<T> list { get; set; }
    }
}
