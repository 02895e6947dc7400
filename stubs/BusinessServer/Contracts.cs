// Part of the stand-in business server (see Server.cs): reads the operations of the project's own proxies and service
// contracts from the built part assemblies, and reads and writes their SOAP messages in the proxies' own types.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.Serialization;
using System.ServiceModel;
using System.Threading.Tasks;
using System.Web.Services;
using System.Web.Services.Protocols;
using System.Xml;
using System.Xml.Serialization;

namespace BusinessServer
{
    sealed class Contracts
    {
        readonly Dictionary<string, List<Operation>> byAction = new Dictionary<string, List<Operation>>(StringComparer.OrdinalIgnoreCase);
        readonly string[] dirs;

        public Contracts(IEnumerable<string> binDirs)
        {
            dirs = binDirs.Where(Directory.Exists).ToArray();
            AppDomain.CurrentDomain.AssemblyResolve += Resolve;
            var loaded = AppDomain.CurrentDomain.GetAssemblies().GroupBy(a => a.GetName().Name).ToDictionary(g => g.Key, g => g.First());
            var baseDir = Path.GetFullPath(AppDomain.CurrentDomain.BaseDirectory).TrimEnd('/', '\\');
            foreach (var dir in dirs)
                foreach (var file in Directory.GetFiles(dir, "Calritro.*.dll").Concat(Directory.GetFiles(dir, "Calritro.*.exe")))
                {
                    var name = Path.GetFileNameWithoutExtension(file);
                    if (loaded.ContainsKey(name)) continue;
                    try
                    {
                        loaded[name] = Path.GetFullPath(dir).TrimEnd('/', '\\') == baseDir
                            ? Assembly.Load(AssemblyName.GetAssemblyName(file)) : Assembly.LoadFrom(file);
                    }
                    catch (Exception ex) { Console.Error.WriteLine("not loaded: " + file + ": " + ex.Message); }
                }
            foreach (var asm in loaded.Where(p => p.Key.StartsWith("Calritro.")).Select(p => p.Value))
                foreach (var type in Types(asm))
                {
                    try
                    {
                        if (typeof(SoapHttpClientProtocol).IsAssignableFrom(type)) ReadAsmx(type);
                        else if (type.IsInterface && type.IsDefined(typeof(ServiceContractAttribute), false)) ReadWcf(type);
                    }
                    catch (Exception ex) { Console.Error.WriteLine("not read: " + type.FullName + ": " + ex.Message); }
                }
        }

        Assembly Resolve(object sender, ResolveEventArgs e)
        {
            var name = new AssemblyName(e.Name).Name;
            foreach (var dir in dirs)
                foreach (var ext in new[] { ".dll", ".exe" })
                    if (File.Exists(Path.Combine(dir, name + ext))) return Assembly.LoadFrom(Path.Combine(dir, name + ext));
            return null;
        }

        static IEnumerable<Type> Types(Assembly asm)
        {
            try { return asm.GetTypes(); }
            catch (ReflectionTypeLoadException ex) { return ex.Types.Where(t => t != null); }
        }

        void Add(Operation op)
        {
            List<Operation> ops;
            if (!byAction.TryGetValue(op.Action, out ops)) byAction[op.Action] = ops = new List<Operation>();
            ops.Add(op);
        }

        void ReadAsmx(Type type)
        {
            var binding = (WebServiceBindingAttribute)type.GetCustomAttributes(typeof(WebServiceBindingAttribute), true).FirstOrDefault();
            var ns = binding != null && binding.Namespace != null ? binding.Namespace : "http://tempuri.org/";
            foreach (var m in type.GetMethods(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly))
            {
                var a = (SoapDocumentMethodAttribute)m.GetCustomAttributes(typeof(SoapDocumentMethodAttribute), false).FirstOrDefault();
                if (a == null) continue;
                try { Add(new AsmxOperation(m, a, ns)); }
                catch (Exception ex) { Console.Error.WriteLine("not read: " + type.FullName + "." + m.Name + ": " + ex.Message); }
            }
        }

        void ReadWcf(Type type)
        {
            var sc = (ServiceContractAttribute)type.GetCustomAttributes(typeof(ServiceContractAttribute), false)[0];
            var ns = sc.Namespace ?? "http://tempuri.org/";
            var known = type.GetCustomAttributes(typeof(ServiceKnownTypeAttribute), true).Cast<ServiceKnownTypeAttribute>().Where(k => k.Type != null).Select(k => k.Type);
            foreach (var m in type.GetMethods())
            {
                var oc = (OperationContractAttribute)m.GetCustomAttributes(typeof(OperationContractAttribute), false).FirstOrDefault();
                if (oc == null || oc.AsyncPattern || typeof(Task).IsAssignableFrom(m.ReturnType)) continue;
                try { Add(new WcfOperation(m, oc, ns, sc.Name ?? type.Name, known)); }
                catch (Exception ex) { Console.Error.WriteLine("not read: " + type.FullName + "." + m.Name + ": " + ex.Message); }
            }
        }

        /// <summary>The operation of this action; where proxies of several versions declare it, the one whose parameters the request names.</summary>
        public Operation Find(string action, XmlElement wrapper)
        {
            List<Operation> ops;
            if (!byAction.TryGetValue(action, out ops)) return null;
            var sent = wrapper == null ? new string[0] : wrapper.ChildNodes.OfType<XmlElement>().Select(e => e.LocalName).ToArray();
            return ops.FirstOrDefault(o => sent.All(n => o.Names.Contains(n, StringComparer.OrdinalIgnoreCase))) ?? ops[0];
        }
    }

    /// <summary>One operation of a proxy: its parameters (names and types), its return type, and how its messages are read and written.</summary>
    abstract class Operation
    {
        public string Action;
        public MethodInfo Method;
        public string[] Names;
        public Type[] Types;
        public Type ReturnType;
        public bool TakesHeader;

        protected Operation(MethodInfo m)
        {
            Method = m;
            var ps = m.GetParameters();
            Types = ps.Select(p => p.ParameterType.IsByRef ? p.ParameterType.GetElementType() : p.ParameterType).ToArray();
            Names = ps.Select(p => p.Name).ToArray();
            ReturnType = m.ReturnType;
        }

        /// <summary>The arguments in the order of the method's parameters (out parameters left at their defaults).</summary>
        public abstract object[] ReadArgs(XmlElement wrapper);

        public abstract void WriteResult(XmlWriter w, object result, Call call);

        protected object OutValue(int i, Call call)
        {
            object v;
            return Shape.To(Types[i], call.Outs.TryGetValue(Names[i], out v) ? v : call.Args[i]);
        }
    }

    /// <summary>ASMX SOAP 1.1, document/literal, wrapped, written by XmlSerializer as SoapHttpClientProtocol does.</summary>
    sealed class AsmxOperation : Operation
    {
        readonly SoapDocumentMethodAttribute a;
        readonly string ns;
        readonly ParameterInfo[] ps;
        XmlSerializer request, response;

        public AsmxOperation(MethodInfo m, SoapDocumentMethodAttribute a, string ns) : base(m)
        {
            this.a = a;
            this.ns = ns;
            ps = m.GetParameters();
            Action = Or(a.Action, ns.TrimEnd('/') + "/" + m.Name);
            TakesHeader = m.GetCustomAttributes(typeof(SoapHeaderAttribute), false).Any();
        }

        void Build()
        {
            if (request != null) return;
            var importer = new XmlReflectionImporter();
            Func<string, Type, ICustomAttributeProvider, XmlReflectionMember> member = (name, type, attrs) => new XmlReflectionMember
            {
                MemberName = name,
                MemberType = type.IsByRef ? type.GetElementType() : type,
                XmlAttributes = new XmlAttributes(attrs)
            };
            var ins = ps.Where(p => !p.IsOut).Select(p => member(p.Name, p.ParameterType, p)).ToArray();
            var outs = new List<XmlReflectionMember>();
            if (ReturnType != typeof(void)) outs.Add(member(Method.Name + "Result", ReturnType, Method.ReturnTypeCustomAttributes));
            outs.AddRange(ps.Where(p => p.ParameterType.IsByRef).Select(p => member(p.Name, p.ParameterType, p)));
            var maps = new XmlMapping[]
            {
                importer.ImportMembersMapping(Or(a.RequestElementName, Method.Name), Or(a.RequestNamespace, ns), ins, true),
                importer.ImportMembersMapping(Or(a.ResponseElementName, Method.Name + "Response"), Or(a.ResponseNamespace, ns), outs.ToArray(), true)
            };
            var sers = XmlSerializer.FromMappings(maps);
            response = sers[1];
            request = sers[0];
        }

        static string Or(string value, string otherwise)
        {
            return string.IsNullOrEmpty(value) ? otherwise : value;
        }

        public override object[] ReadArgs(XmlElement wrapper)
        {
            Build();
            var reader = new XmlNodeReader(wrapper);
            reader.MoveToContent();
            var read = (object[])request.Deserialize(reader);
            var args = new object[ps.Length];
            for (int i = 0, j = 0; i < ps.Length; i++)
                args[i] = ps[i].IsOut ? null : read[j++];
            return args;
        }

        public override void WriteResult(XmlWriter w, object result, Call call)
        {
            Build();
            var values = new List<object>();
            if (ReturnType != typeof(void)) values.Add(result);
            for (int i = 0; i < ps.Length; i++)
                if (ps[i].ParameterType.IsByRef) values.Add(OutValue(i, call));
            response.Serialize(w, values.ToArray());
        }
    }

    /// <summary>WCF basicHttp SOAP 1.1, wrapped, written by DataContractSerializer as the generated clients expect.</summary>
    sealed class WcfOperation : Operation
    {
        readonly string ns, name;
        readonly Type[] known;

        public WcfOperation(MethodInfo m, OperationContractAttribute oc, string ns, string contract, IEnumerable<Type> known) : base(m)
        {
            this.ns = ns;
            name = oc.Name ?? m.Name;
            Action = oc.Action ?? ns.TrimEnd('/') + "/" + contract + "/" + name;
            this.known = known.Concat(m.GetCustomAttributes(typeof(ServiceKnownTypeAttribute), false).Cast<ServiceKnownTypeAttribute>()
                .Where(k => k.Type != null).Select(k => k.Type)).ToArray();
            var ps = m.GetParameters();
            for (int i = 0; i < ps.Length; i++)
            {
                var mp = (MessageParameterAttribute)ps[i].GetCustomAttributes(typeof(MessageParameterAttribute), false).FirstOrDefault();
                if (mp != null && mp.Name != null) Names[i] = mp.Name;
            }
        }

        public override object[] ReadArgs(XmlElement wrapper)
        {
            var args = new object[Names.Length];
            for (int i = 0; i < Names.Length; i++)
            {
                // Parameter elements are matched here by local name alone, whatever their
                // namespace, unlike WCF's DataContractSerializer operation formatter, which also
                // requires each parameter element to be in the expected namespace.
                var e = wrapper.ChildNodes.OfType<XmlElement>().FirstOrDefault(x => x.LocalName == Names[i]);
                if (e == null) { args[i] = Shape.To(Types[i], null); continue; }
                var reader = new XmlNodeReader(e);
                reader.MoveToContent();
                args[i] = new DataContractSerializer(Types[i], Names[i], e.NamespaceURI, known).ReadObject(reader);
            }
            return args;
        }

        public override void WriteResult(XmlWriter w, object result, Call call)
        {
            w.WriteStartElement(name + "Response", ns);
            if (ReturnType != typeof(void))
            {
                var rp = (MessageParameterAttribute)Method.ReturnTypeCustomAttributes.GetCustomAttributes(typeof(MessageParameterAttribute), false).FirstOrDefault();
                new DataContractSerializer(ReturnType, rp != null && rp.Name != null ? rp.Name : name + "Result", ns, known).WriteObject(w, result);
            }
            var ps = Method.GetParameters();
            for (int i = 0; i < ps.Length; i++)
                if (ps[i].ParameterType.IsByRef)
                    new DataContractSerializer(Types[i], Names[i], ns, known).WriteObject(w, OutValue(i, call));
            w.WriteEndElement();
        }
    }
}
