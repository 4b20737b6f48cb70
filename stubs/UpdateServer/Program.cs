// Stand-in for the update server (http://updates.example/), which can't be reached here.
// Serves the files of a folder over HTTP on 127.0.0.1 by the request's URL path, 404 for others.
// The updater reaches it through http_proxy=http://127.0.0.1:PORT, so request lines carry a full URL.
// Usage: UpdateServer.exe FOLDER [PORT]   (no PORT: a free one; the first line printed names it)
using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;

static class Program
{
    static void Main(string[] args)
    {
        string root = Path.GetFullPath(args[0]);
        var listener = new TcpListener(IPAddress.Loopback, args.Length > 1 ? int.Parse(args[1]) : 0);
        listener.Start();
        Console.WriteLine("Serving {0} on http://127.0.0.1:{1}/", root, ((IPEndPoint)listener.LocalEndpoint).Port);
        while (true)
        {
            using (TcpClient client = listener.AcceptTcpClient())
            using (NetworkStream stream = client.GetStream())
            {
                var reader = new StreamReader(stream, Encoding.ASCII);
                string[] request = (reader.ReadLine() ?? "").Split(' ');
                while (!string.IsNullOrEmpty(reader.ReadLine())) { }
                if (request.Length < 2) continue;
                string path = Uri.UnescapeDataString(new Uri(new Uri("http://localhost/"), request[1]).AbsolutePath);
                string file = Path.GetFullPath(Path.Combine(root, path.TrimStart('/')));
                bool found = File.Exists(file);
                byte[] body = found ? File.ReadAllBytes(file) : Encoding.ASCII.GetBytes("Not found");
                Console.WriteLine("{0} {1} {2}", request[0], request[1], found ? 200 : 404);
                byte[] head = Encoding.ASCII.GetBytes(string.Format(
                    "HTTP/1.1 {0}\r\nContent-Type: application/octet-stream\r\nContent-Length: {1}\r\nConnection: close\r\n\r\n",
                    found ? "200 OK" : "404 Not Found", body.Length));
                stream.Write(head, 0, head.Length);
                if (request[0] != "HEAD") stream.Write(body, 0, body.Length);
            }
        }
    }
}
