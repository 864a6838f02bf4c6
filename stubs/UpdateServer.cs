// Stand-in for the update server, which is not to be had here: an HTTP server on 127.0.0.1, on a
// free port, that serves the files of one folder by name (the update check asks for version.txt).
using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

internal sealed class UpdateServer : IDisposable
{
	private readonly HttpListener listener = new HttpListener();

	/// <summary>
	/// The address to give the program as UPDATE_SERVER_HOST.
	/// </summary>
	internal readonly string Host;

	internal UpdateServer(string folder)
	{
		TcpListener probe = new TcpListener(IPAddress.Loopback, 0);
		probe.Start();
		Host = "http://127.0.0.1:" + ((IPEndPoint)probe.LocalEndpoint).Port;
		probe.Stop();
		listener.Prefixes.Add(Host + "/");
		listener.Start();
		new Thread(() =>
		{
			while (listener.IsListening)
			{
				try
				{
					HttpListenerContext context = listener.GetContext();
					string file = Path.Combine(folder, Path.GetFileName(context.Request.Url.AbsolutePath));
					context.Response.StatusCode = File.Exists(file) ? 200 : 404;
					if (File.Exists(file))
					{
						byte[] body = File.ReadAllBytes(file);
						context.Response.OutputStream.Write(body, 0, body.Length);
					}
					context.Response.Close();
				}
				catch (HttpListenerException)
				{
				}
				catch (ObjectDisposedException)
				{
					// Closed: IsListening stays true under Mono, so the loop ends here.
					return;
				}
			}
		}) { IsBackground = true }.Start();
	}

	public void Dispose()
	{
		listener.Close();
	}
}
