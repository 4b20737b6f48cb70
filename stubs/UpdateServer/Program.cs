// Stand-in for the update server (https://updates.example/), which can't be reached here.
// Serves the files of a folder over HTTPS only by the request's URL path, 404 for others. It listens on
// 127.0.0.1 as the proxy that the updater reaches through http_proxy=http://127.0.0.1:PORT: a
// CONNECT request opens TLS with the certificate CERT.pfx (no password), made for updates.example.
// Usage: UpdateServer.exe FOLDER CERT.pfx [PORT]   (no PORT: a free one; the first line printed names it)
using System;
using System.IO;
using System.Net;
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Cryptography.X509Certificates;
using System.Text;

static class Program
{
    static void Main(string[] args)
    {
        string root = Path.GetFullPath(args[0]);
        var certificate = new X509Certificate2(args[1], "");
        var listener = new TcpListener(IPAddress.Loopback, args.Length > 2 ? int.Parse(args[2]) : 0);
        listener.Start();
        Console.WriteLine("Serving {0} on http://127.0.0.1:{1}/", root, ((IPEndPoint)listener.LocalEndpoint).Port);
        while (true)
        {
            using (TcpClient client = listener.AcceptTcpClient())
            try
            {
                Stream stream = client.GetStream();
                string[] request = readHead(stream);
                bool secure = request[0] == "CONNECT";
                if (secure)
                {
                    write(stream, "HTTP/1.1 200 Connection established\r\n\r\n");
                    var tls = new SslStream(stream);
                    tls.AuthenticateAsServer(certificate);
                    stream = tls;
                    request = readHead(stream);
                }
                if (request.Length < 2) continue;
                string path = Uri.UnescapeDataString(new Uri(new Uri("http://localhost/"), request[1]).AbsolutePath);
                string file = Path.GetFullPath(Path.Combine(root, path.TrimStart('/')));
                bool found = secure && File.Exists(file);
                byte[] body = found ? File.ReadAllBytes(file) : Encoding.ASCII.GetBytes("Not found");
                Console.WriteLine("{0} {1} {2}", request[0], request[1], found ? 200 : 404);
                write(stream, string.Format(
                    "HTTP/1.1 {0}\r\nContent-Type: application/octet-stream\r\nContent-Length: {1}\r\nConnection: close\r\n\r\n",
                    found ? "200 OK" : "404 Not Found", body.Length));
                if (request[0] != "HEAD") stream.Write(body, 0, body.Length);
                stream.Close();
            }
            catch (Exception e)
            {
                Console.WriteLine(e.Message);
            }
        }
    }

    // Reads a request line and its headers byte by byte, so that nothing past them is taken.
    static string[] readHead(Stream stream)
    {
        var head = new StringBuilder();
        int b;
        while (!head.ToString().EndsWith("\r\n\r\n") && (b = stream.ReadByte()) >= 0) head.Append((char)b);
        return head.ToString().Split('\r')[0].Split(' ');
    }

    static void write(Stream stream, string text)
    {
        byte[] bytes = Encoding.ASCII.GetBytes(text);
        stream.Write(bytes, 0, bytes.Length);
    }
}
