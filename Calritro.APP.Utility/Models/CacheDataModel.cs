/*
 * Carries two mutable integer values; both default to zero and accept any int.
 */
namespace Calritro.APP.Utility.Models
{
    public class CacheDataModel
    {

        private int _value1;
        public int Value1 { get => _value1; set => _value1 = value; }

        private int _value2;
        public int Value2 { get => _value2; set => _value2 = value; }
    }
}
