// Stand-in for a mail server's IMAP service, which is not to be had here: a server on 127.0.0.1,
// on a free port, with one account and the folders its test gives it. It answers CAPABILITY,
// LOGIN, LIST, CREATE, SELECT, APPEND, NOOP and LOGOUT, and keeps the appended messages.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;

internal sealed class ImapServer : IDisposable
{
	private readonly TcpListener listener = new TcpListener(IPAddress.Loopback, 0);
	private readonly string user;
	private readonly string password;

	internal readonly int Port;

	/// <summary>
	/// Each folder with the messages appended to it.
	/// </summary>
	internal readonly Dictionary<string, List<string>> Folders;

	internal ImapServer(string user, string password, params string[] folders)
	{
		this.user = user;
		this.password = password;
		Folders = folders.ToDictionary(folder => folder, folder => new List<string>());
		listener.Start();
		Port = ((IPEndPoint)listener.LocalEndpoint).Port;
		new Thread(() =>
		{
			try
			{
				while (true)
				{
					TcpClient client = listener.AcceptTcpClient();
					new Thread(() => Serve(client)) { IsBackground = true }.Start();
				}
			}
			catch (SocketException)
			{
			}
		}) { IsBackground = true }.Start();
	}

	private static List<string> Arguments(string text)
	{
		return Regex.Matches(text, "\"((?:[^\"\\\\]|\\\\.)*)\"|\\([^)]*\\)|\\S+").Cast<Match>().Select(m => m.Groups[1].Success ? Regex.Unescape(m.Groups[1].Value) : m.Value).ToList();
	}

	private void Serve(TcpClient client)
	{
		using (client)
		using (Stream stream = client.GetStream())
		{
			StreamWriter writer = new StreamWriter(stream, new UTF8Encoding(false)) { NewLine = "\r\n", AutoFlush = true };
			writer.WriteLine("* OK IMAP4rev1 stand-in ready");
			for (string line; (line = ReadLine(stream)) != null;)
			{
				string[] parts = line.Split(new[] { ' ' }, 3);
				string tag = parts[0], command = parts.Length > 1 ? parts[1].ToUpperInvariant() : string.Empty;
				List<string> args = Arguments(parts.Length > 2 ? parts[2] : string.Empty);
				lock (Folders)
				{
					switch (command)
					{
						case "CAPABILITY":
							writer.WriteLine("* CAPABILITY IMAP4rev1");
							break;
						case "LOGIN":
							if (args[0] != user || args[1] != password)
							{
								writer.WriteLine(tag + " NO LOGIN failed");
								continue;
							}
							break;
						case "LIST":
							if (args[1].Length == 0)
							{
								writer.WriteLine("* LIST (\\Noselect) \"/\" \"\"");
							}
							foreach (string folder in Folders.Keys.Where(name => args[1] == "*" || args[1] == "%" || args[1] == name))
							{
								writer.WriteLine("* LIST () \"/\" \"" + folder + "\"");
							}
							break;
						case "CREATE":
							Folders[args[0]] = new List<string>();
							break;
						case "SELECT":
						case "EXAMINE":
							writer.WriteLine("* " + Folders[args[0]].Count + " EXISTS");
							writer.WriteLine("* OK [UIDVALIDITY 1] UIDs valid");
							break;
						case "APPEND":
							int size = int.Parse(Regex.Match(args.Last(), @"\{(\d+)\+?\}").Groups[1].Value);
							writer.WriteLine("+ Ready");
							byte[] message = new byte[size];
							for (int read = 0, count; read < size; read += count)
							{
								// A client that leaves in the middle of the message ends the session.
								if ((count = stream.Read(message, read, size - read)) == 0)
								{
									return;
								}
							}
							ReadLine(stream);
							Folders[args[0]].Add(Encoding.UTF8.GetString(message));
							break;
						case "LOGOUT":
							writer.WriteLine("* BYE");
							writer.WriteLine(tag + " OK LOGOUT completed");
							return;
					}
				}
				writer.WriteLine(tag + " OK " + command + " completed");
			}
		}
	}

	private static string ReadLine(Stream stream)
	{
		List<byte> line = new List<byte>();
		for (int b; (b = stream.ReadByte()) >= 0;)
		{
			if (b == '\n')
			{
				return Encoding.UTF8.GetString(line.ToArray()).TrimEnd('\r');
			}
			line.Add((byte)b);
		}
		return null;
	}

	public void Dispose()
	{
		listener.Stop();
	}
}
