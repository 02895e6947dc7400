namespace Calritro.APP.Utility.Models
{
    /// <summary>
    /// This is used to retun a object in AJAX 
    /// </summary>
    /// <typeparam name="T"></typeparam>
    public class AJAXReturnData<T>
    {
        public bool IsSessionValid { get; set; }

        /// <summary>
        /// Set this one if any error
        /// </summary>
        public bool IsError { get; set; }

        /// <summary>
        /// msg for user and developer
        /// </summary>
        public string Message { get; set; }

        /// <summary>
        /// Return object
        /// </summary>
        public T data { get; set; }
    }
}
