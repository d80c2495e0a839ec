/*
 * Starts the built web program as a separate dotnet process for tests. It gets a fresh temporary
 * content root and a SQLite database made from the program's own schema script. It serves on a
 * free loopback port and on the same port at the machine's first IPv4 network address, with
 * settings passed through environment variables. The constructor returns only once / answers; Sql
 * then edits the database under the running program, and Dispose kills its process tree.
 */
using System.Diagnostics;
using System.Net;
using System.Net.NetworkInformation;
using System.Net.Sockets;
using Microsoft.Data.Sqlite;

/// <summary>
/// The web program started as its README starts it, on loopback, with a content root and a
/// database of its own in a temporary folder; it also listens on this machine's network address,
/// where a caller from another machine comes in.
/// </summary>
public class Site : IDisposable
{
    public readonly string Root = Directory.CreateTempSubdirectory("site").FullName;
    public readonly string Address;
    public readonly string Outside;
    public readonly string Database;
    public readonly HttpClient Http;
    private readonly Process _process;

    public Site() : this(settings: true)
    {
    }

    /// <param name="settings">Whether the root gets the program's own appsettings.json (EmailOptions among them).</param>
    protected Site(bool settings)
    {
        // Maps the test build folder onto the program's by path, so both projects must build with
        // the same configuration and framework; three levels up from there is the project folder
        // holding appsettings.json.
        var build = AppContext.BaseDirectory.Replace(Path.Combine("tests", "WebTests"), Path.Combine("src", "Homepage"));
        var source = Path.GetFullPath(Path.Combine(build, "..", "..", ".."));
        Directory.CreateDirectory(Path.Combine(Root, "wwwroot"));
        if (settings)
        {
            File.Copy(Path.Combine(source, "appsettings.json"), Path.Combine(Root, "appsettings.json"));
        }
        Database = "Data Source=" + Path.Combine(Root, "blog.db");
        using (var db = new SqliteConnection(Database))
        {
            db.Open();
            using var create = db.CreateCommand();
            create.CommandText = File.ReadAllText(Path.Combine(build, "Database", "blog.sql"));
            create.ExecuteNonQuery();
        }
        // Port 0 lets the operating system choose a free port, which is read and then released for
        // the program to bind.
        var listener = new TcpListener(IPAddress.Loopback, 0);
        listener.Start();
        Address = $"http://127.0.0.1:{((IPEndPoint)listener.LocalEndpoint).Port}/";
        listener.Stop();
        // First throws when no interface that is up has an IPv4 address.
        var network = NetworkInterface.GetAllNetworkInterfaces().Where(card => card.OperationalStatus == OperationalStatus.Up && card.NetworkInterfaceType != NetworkInterfaceType.Loopback)
            .SelectMany(card => card.GetIPProperties().UnicastAddresses).First(unicast => unicast.Address.AddressFamily == AddressFamily.InterNetwork).Address;
        Outside = $"http://{network}:{new Uri(Address).Port}/";
        var start = new ProcessStartInfo("dotnet", [Path.Combine(build, "HomePage.dll"), "--urls", Address + ";" + Outside, "--environment", "Development", "--contentRoot", Root])
        {
            WorkingDirectory = Root,
            RedirectStandardOutput = true,
            RedirectStandardError = true,
        };
        // Environment variables override the program's configuration; the double underscore stands
        // for the colon in ConnectionStrings:SQLiteConnection.
        start.Environment["ConnectionStrings__SQLiteConnection"] = Database;
        start.Environment["ApiBaseAddress"] = Address;
        start.Environment["SSL_CERT_FILE"] = Path.Combine(source, "mail", "localhost.crt");
        _process = Process.Start(start)!;
        // Reading both redirected streams keeps their pipes from filling and stalling the program.
        _process.BeginOutputReadLine();
        _process.BeginErrorReadLine();
        Http = new HttpClient { BaseAddress = new Uri(Address) };
        // Polls / up to 121 times, 250 ms apart, about 30 s in all; once tries reaches 120 the
        // filter stops catching, so that last failure leaves the constructor as an exception.
        for (var tries = 0; ; tries++)
        {
            try
            {
                Http.GetAsync("/").Result.EnsureSuccessStatusCode();
                break;
            }
            catch when (tries < 120)
            {
                Thread.Sleep(250);
            }
        }
    }

    public void Sql(string sql)
    {
        using var db = new SqliteConnection(Database);
        db.Open();
        using var command = db.CreateCommand();
        command.CommandText = sql;
        command.ExecuteNonQuery();
    }

    public void Dispose()
    {
        _process.Kill(true);
        _process.WaitForExit();
    }
}


public class SiteWithoutSettings() : Site(settings: false);
