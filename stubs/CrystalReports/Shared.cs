// Stand-in for the report engine's CrystalDecisions.Shared types that the project names.
namespace CrystalDecisions.Shared
{
    public enum ExportFormatType
    {
        PortableDocFormat
    }

    /// <summary>A parameter field of a report (see ParameterFieldDefinition).</summary>
    public interface IParameterField
    {
    }

    /// <summary>One value handed to SetParameterValue.</summary>
    public class ParameterDiscreteValue
    {
        public object Value { get; set; }

        public override string ToString()
        {
            return System.Convert.ToString(Value);
        }
    }

    /// <summary>Named by the report wrappers' toolbox attribute only.</summary>
    public class ExportOptions
    {
    }

    /// <summary>Handed to ICachedReport.GetCustomizedCacheKey.</summary>
    public class RequestContext
    {
    }
}
