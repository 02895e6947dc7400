// Stand-in for the mail server the companies' SMTP settings name: a small SMTP receiver on 127.0.0.1:2525 that takes
// each mail and writes it as sent, attachments included, to the outbox folder as a .eml file. (The served SMTP
// server packages do not serve here: netDumbster 3.1.1 drops the connection after DATA under Mono, SmtpServer
// 11.1.0 is netstandard2.1 only.) It takes any login, as a mail server stand-in.
using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace BusinessServer
{
    public sealed class SmtpReceiver : IDisposable
    {
        public const int Port = 2525;
        static readonly Encoding Latin1 = Encoding.GetEncoding(28591);
        static int count;
        readonly TcpListener listener = new TcpListener(IPAddress.Loopback, Port);
        readonly string outbox;

        public SmtpReceiver(string outbox)
        {
            this.outbox = outbox;
            listener.Start();
            new Thread(Accept) { IsBackground = true }.Start();
        }

        public void Dispose()
        {
            listener.Stop();
        }

        void Accept()
        {
            while (true)
            {
                TcpClient client;
                try { client = listener.AcceptTcpClient(); }
                catch (Exception) { return; }
                ThreadPool.QueueUserWorkItem(_ => Talk(client));
            }
        }

        void Talk(TcpClient client)
        {
            try
            {
                using (client)
                using (var stream = client.GetStream())
                {
                    var reader = new StreamReader(stream, Latin1);
                    var writer = new StreamWriter(stream, Latin1) { NewLine = "\r\n", AutoFlush = true };
                    writer.WriteLine("220 127.0.0.1 SMTP ready");
                    string line;
                    while ((line = reader.ReadLine()) != null)
                    {
                        // Any verb not handled below, MAIL FROM and RCPT TO included, gets 250 OK
                        // with no checks, and the envelope addresses are not kept; only the DATA
                        // text reaches the outbox.
                        var verb = line.Split(' ')[0].ToUpperInvariant();
                        if (verb == "EHLO") { writer.WriteLine("250-127.0.0.1"); writer.WriteLine("250-AUTH LOGIN PLAIN"); writer.WriteLine("250 8BITMIME"); }
                        else if (verb == "AUTH")
                        {
                            var parts = line.Split(' ');
                            if (parts.Length > 1 && parts[1].ToUpperInvariant() == "LOGIN")
                            {
                                if (parts.Length < 3) { writer.WriteLine("334 VXNlcm5hbWU6"); reader.ReadLine(); }
                                writer.WriteLine("334 UGFzc3dvcmQ6");
                                reader.ReadLine();
                            }
                            else if (parts.Length < 3) { writer.WriteLine("334 "); reader.ReadLine(); }
                            writer.WriteLine("235 2.7.0 Authentication successful");
                        }
                        else if (verb == "DATA")
                        {
                            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>");
                            var mail = new StringBuilder();
                            while ((line = reader.ReadLine()) != null && line != ".")
                                mail.Append(line.StartsWith("..") ? line.Substring(1) : line).Append("\r\n");
                            // If the connection ends before the closing ".", the partial text is
                            // still saved and written as a mail, whereas a mail server discards an
                            // unfinished message.
                            Save(mail.ToString());
                            writer.WriteLine("250 OK");
                        }
                        else if (verb == "QUIT") { writer.WriteLine("221 Bye"); return; }
                        else if (verb == "STARTTLS") writer.WriteLine("454 TLS not available");
                        else writer.WriteLine("250 OK");
                    }
                }
            }
            catch (Exception ex) { Console.Error.WriteLine("SMTP: " + ex.Message); }
        }

        void Save(string mail)
        {
            var name = DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") + "-" + Interlocked.Increment(ref count) + ".eml";
            File.WriteAllText(Path.Combine(outbox, name), mail, Latin1);
        }
    }
}
