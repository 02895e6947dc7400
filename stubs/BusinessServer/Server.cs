// Stand-in for the suite's business server, which is not part of this code: it answers the SOAP calls of the
// project's own proxies (wsMain.asmx and the other ASMX services of the desktop; the WCF services UtilityService,
// ExternalUtilityService, RentalService and MarketingService of the email manager) on http://127.0.0.1:8765/,
// and runs the SMTP receiver (SmtpReceiver.cs) on 127.0.0.1:2525, which stands in for the mail server.
//
// How it works
//   At start it loads the built part assemblies (Calritro.*.dll/.exe) and reads by reflection the operations that
//   their proxies and contracts declare (Contracts.cs): SoapHttpClientProtocol methods with SoapDocumentMethod
//   (ASMX, XmlSerializer) and [ServiceContract] interfaces with [OperationContract] (WCF basicHttp,
//   DataContractSerializer). A request is matched on its SOAPAction, whatever the path; its arguments are read
//   into the proxy's own types, the handler of the operation is called, and its result is written in the types
//   and element names the proxy expects. Answers come from the Store (Store.cs), seeded from stubs/data.
//
// Adding an operation (one file per calling area: Ops/Email.cs, Ops/Desktop001.cs, Ops/Customer002.cs, ...)
//   In a static class of its own in Ops/<Area>.cs write
//       [Op("wsMain/SiteList")]
//       static object SiteList(Call c) { return c.Store.Copy("tblSite"); }
//   The key is the end of the SOAPAction after a "/" ("wsMain/SiteList" answers
//   "http://tempuri.org/calritroservices/wsMain/SiteList"; "IUtilityService/SystemSettingSearch" answers
//   "http://tempuri.org/IUtilityService/SystemSettingSearch"); the longest key that fits wins.
//   Read arguments by their parameter names in the proxy: c.Arg("pSearchParams.OwnerID"), c.Int(..), c.Str(..).
//   Return a DataSet, or plain values (DataRows, DataTables, dictionaries, anonymous objects, lists of them) that
//   Shape.To turns by member name into the proxy's return type; Call.Ok(list) and Call.Error(text) make the
//   BusinessObjectOutOf... replies. Throw new Fault("text") for a SOAP fault. Change c.Store on save/update calls.
//   The login is checked before the handler: an operation that carries the cCalritroAuthentication SOAP header,
//   or the first argument of a type named Authentication, must name an employee of tblEmployee (UserName, Password),
//   else it gets a fault "Authentication failed" ("Please supply credentials" without a header), or, where its
//   result has IsError, IsError with ErrorMessage "Authentication failed".
//
// Adding a data table
//   stubs/data/<table>.xml: the root element is the table's name, its attribute types="Col=int;Flag=bool;..."
//   types the columns (int, long, decimal, double, bool, datetime, guid, base64; else string), and each child
//   element is a row whose child elements are its columns (long text in CDATA). Rows are read at start.
//
// Starting it
//   From a test: reference stubs/BusinessServer/BusinessServer.csproj and
//       using (var server = BusinessServer.Server.Start(outboxDir)) { ...; server.Store ...; }
//   It then reads the contracts of the part assemblies in the test's own bin folder.
//   From a shell: MONO_IOMAP=all mono stubs/BusinessServer/bin/Debug/BusinessServer.exe [--outbox DIR] [BINDIR...]
//   (without BINDIR it reads every */bin/Debug of the checkout; the outbox defaults to
//   out/outbox in the checkout); "quit" on its input stops it.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Reflection;
using System.Text;
using System.Threading;
using System.Xml;

namespace BusinessServer
{
    public sealed class Server : IDisposable
    {
        public const string Prefix = "http://127.0.0.1:8765/";
        const string SoapNs = "http://schemas.xmlsoap.org/soap/envelope/";

        public Store Store { get; private set; }
        public string Outbox { get; private set; }
        readonly Contracts contracts;
        readonly Dictionary<string, MethodInfo> handlers = new Dictionary<string, MethodInfo>(StringComparer.OrdinalIgnoreCase);
        readonly HttpListener listener = new HttpListener();
        readonly SmtpReceiver smtp;

        Server(string outbox, IEnumerable<string> binDirs)
        {
            var root = Root();
            Outbox = outbox ?? Path.Combine(root, "out", "outbox");
            Directory.CreateDirectory(Outbox);
            Store = new Store(Path.Combine(root, "stubs", "data"));
            contracts = new Contracts(binDirs);
            foreach (var m in typeof(Server).Assembly.GetTypes().SelectMany(t => t.GetMethods(BindingFlags.Static | BindingFlags.Public | BindingFlags.NonPublic)))
                foreach (OpAttribute op in m.GetCustomAttributes(typeof(OpAttribute), false))
                    handlers[op.Key.Trim('/')] = m;
            listener.Prefixes.Add(Prefix);
            listener.Start();
            try { smtp = new SmtpReceiver(Outbox); }
            catch (Exception) { listener.Close(); throw; }
            new Thread(Listen) { IsBackground = true }.Start();
        }

        /// <summary>Starts the server and the SMTP receiver; the contracts are read from binDirs, else from this program's own folder.</summary>
        public static Server Start(string outbox, params string[] binDirs)
        {
            return new Server(outbox, binDirs.Length > 0 ? binDirs : new[] { AppDomain.CurrentDomain.BaseDirectory });
        }

        public void Dispose()
        {
            listener.Close();
            smtp.Dispose();
        }

        static void Main(string[] args)
        {
            string outbox = null;
            var dirs = new List<string>();
            for (int i = 0; i < args.Length; i++)
                if (args[i] == "--outbox" && i + 1 < args.Length) outbox = Path.GetFullPath(args[++i]);
                else dirs.Add(Path.GetFullPath(args[i]));
            if (dirs.Count == 0)
            {
                var root = Root();
                dirs.AddRange(Directory.GetDirectories(root).Select(d => Path.Combine(d, "bin", "Debug")).Where(Directory.Exists));
            }
            using (var server = Start(outbox, dirs.ToArray()))
            {
                Console.WriteLine("Business server on " + Prefix + ", SMTP on 127.0.0.1:" + SmtpReceiver.Port + ", outbox " + server.Outbox);
                string line;
                while ((line = Console.ReadLine()) != "quit")
                    if (line == null) Thread.Sleep(Timeout.Infinite);
            }
        }

        /// <summary>The checkout: the first folder above this program, else above the current folder, that holds stubs/data.</summary>
        static string Root()
        {
            foreach (var start in new[] { AppDomain.CurrentDomain.BaseDirectory, Environment.CurrentDirectory })
                for (var d = new DirectoryInfo(start); d != null; d = d.Parent)
                    if (Directory.Exists(Path.Combine(d.FullName, "stubs", "data"))) return d.FullName;
            throw new DirectoryNotFoundException("stubs/data is not above " + AppDomain.CurrentDomain.BaseDirectory);
        }

        void Listen()
        {
            while (true)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); }
                catch (Exception) { return; }
                ThreadPool.QueueUserWorkItem(_ => Serve(ctx));
            }
        }

        void Serve(HttpListenerContext ctx)
        {
            var action = (ctx.Request.Headers["SOAPAction"] ?? "").Trim().Trim('"');
            Operation op = null;
            int status = 200;
            var body = new MemoryStream();
            var w = XmlWriter.Create(body, new XmlWriterSettings { Encoding = new UTF8Encoding(false) });
            w.WriteStartDocument();
            w.WriteStartElement("soap", "Envelope", SoapNs);
            w.WriteAttributeString("xmlns", "xsi", null, "http://www.w3.org/2001/XMLSchema-instance");
            w.WriteAttributeString("xmlns", "xsd", null, "http://www.w3.org/2001/XMLSchema");
            w.WriteStartElement("soap", "Body", SoapNs);
            try
            {
                var doc = new XmlDocument();
                doc.Load(ctx.Request.InputStream);
                var header = Child(doc.DocumentElement, "Header");
                var wrapper = Child(Child(doc.DocumentElement, "Body"), null);
                op = contracts.Find(action, wrapper);
                var handler = Handler(action);
                if (op == null || handler == null)
                    throw new Fault("The business server stand-in has no " + (op == null ? "contract" : "handler") + " for " + action);
                var args = op.ReadArgs(wrapper);
                var call = new Call(action, Store, op.Names, args);
                object result;
                string refused = Login(op, header, call);
                if (refused != null)
                {
                    if (op.ReturnType.GetProperty("IsError") == null) throw new Fault(refused);
                    result = Shape.To(op.ReturnType, Call.Error(refused));
                }
                else
                {
                    lock (Store) result = Shape.To(op.ReturnType, handler.Invoke(null, new object[] { call }));
                }
                op.WriteResult(w, result, call);
            }
            catch (Exception ex)
            {
                if (ex is TargetInvocationException && ex.InnerException != null) ex = ex.InnerException;
                if (!(ex is Fault)) Console.Error.WriteLine(action + ": " + ex);
                status = 500;
                w.WriteStartElement("soap", "Fault", SoapNs);
                w.WriteElementString("faultcode", "soap:Server");
                w.WriteElementString("faultstring", ex.Message);
                w.WriteEndElement();
            }
            w.WriteEndElement();
            w.WriteEndElement();
            w.Flush();
            try
            {
                ctx.Response.StatusCode = status;
                ctx.Response.ContentType = "text/xml; charset=utf-8";
                ctx.Response.ContentLength64 = body.Length;
                ctx.Response.OutputStream.Write(body.GetBuffer(), 0, (int)body.Length);
                ctx.Response.Close();
            }
            catch (Exception ex) { Console.Error.WriteLine(action + ": " + ex.Message); }
        }

        MethodInfo Handler(string action)
        {
            foreach (var key in handlers.Keys.OrderByDescending(k => k.Length))
                if (action.Equals(key, StringComparison.OrdinalIgnoreCase) || action.EndsWith("/" + key, StringComparison.OrdinalIgnoreCase))
                    return handlers[key];
            return null;
        }

        /// <summary>Checks the login the SOAP header or the Authentication argument carries; returns why it is refused, or null.</summary>
        string Login(Operation op, XmlElement header, Call call)
        {
            bool asked = false;
            if (op.TakesHeader)
            {
                asked = true;
                var auth = header == null ? null : header.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => Child(e, "UserName") != null);
                if (auth == null) return "Please supply credentials";
                call.UserName = Child(auth, "UserName").InnerText;
                call.Password = Child(auth, "Password") == null ? "" : Child(auth, "Password").InnerText;
            }
            for (int i = 0; i < op.Types.Length; i++)
                if (op.Types[i].Name == "Authentication" && call.Args[i] != null)
                {
                    asked = true;
                    call.UserName = Convert.ToString(Shape.Member(call.Args[i], "UserName"));
                    call.Password = Convert.ToString(Shape.Member(call.Args[i], "Password"));
                    call.DealerCode = Convert.ToString(Shape.Member(call.Args[i], "DealerCode"));
                    break;   // the first is the service login; a network's own login may follow it
                }
            if (!asked) return null;
            return Store.Table("tblEmployee").Rows.Cast<System.Data.DataRow>().Any(r =>
                string.Equals(Convert.ToString(r["UserName"]), call.UserName, StringComparison.OrdinalIgnoreCase) &&
                Convert.ToString(r["Password"]) == call.Password) ? null : "Authentication failed";
        }

        internal static XmlElement Child(XmlElement parent, string localName)
        {
            return parent == null ? null : parent.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => localName == null || e.LocalName == localName);
        }
    }

    /// <summary>Marks a handler: the key is the end of the SOAPAction it answers, e.g. "wsMain/GetBaseDataForEmail".</summary>
    [AttributeUsage(AttributeTargets.Method, AllowMultiple = true)]
    public sealed class OpAttribute : Attribute
    {
        public string Key { get; private set; }
        public OpAttribute(string key) { Key = key; }
    }

    /// <summary>A SOAP fault with this text.</summary>
    public sealed class Fault : Exception
    {
        public Fault(string message) : base(message) { }
    }
}
