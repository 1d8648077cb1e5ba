/*
 * End-to-end test of the dump program under Mono. It finds the solution root, starts a database
 * stub, builds a run directory and seeds two aged dumps on either side of a seven-day retention.
 * It then runs the program twice. The first run targets an unreachable port and must leave the
 * backups alone, and the second must write today's dump and prune only the older file. Run starts
 * each helper and fails the test on any non-zero exit code.
 */
using System;
using System.Diagnostics;
using System.IO;
using Xunit;

public class AutoDumpTests
{
    /// <summary>
    /// Climbs from the test binary's directory until it reaches one that holds RestaurantPOS.slnx.
    /// </summary>
    static string Root()
    {
        var d = AppDomain.CurrentDomain.BaseDirectory;
        while (!File.Exists(Path.Combine(d, "RestaurantPOS.slnx"))) d = Path.GetDirectoryName(d.TrimEnd('/'));
        return d;
    }

    static void Run(string file, string args, string dir, string path = null)
    {
        var psi = new ProcessStartInfo(file, args) { WorkingDirectory = dir, UseShellExecute = false };
        if (path != null) psi.EnvironmentVariables["PATH"] = path;
        using (var p = Process.Start(psi)) { p.WaitForExit(); Assert.Equal(0, p.ExitCode); }
    }

    [Fact]
    public void Writes_todays_dump_and_deletes_those_older_than_the_retention_days_unless_the_export_fails()
    {
        string root = Root(), run = Path.Combine(root, "run", "autodump");
        Run("bash", "stubs/mariadb/start-db.sh", root);
        Run("bash", "stubs/layout.sh " + run, root);
        // The test expects the program's backup folder at run/c:/RES_POS/DB_BACKUP.
        string backup = Path.Combine(run, "c:", "RES_POS", "DB_BACKUP");
        string old = Path.Combine(backup, "PosDataAutoExport20000101.DMP"), recent = Path.Combine(backup, "PosDataAutoExport20001231.DMP");
        File.WriteAllText(old, "");
        File.WriteAllText(recent, "");
        // With retention 7, the 8-day-old file is due for deletion and the 6-day-old one is not.
        File.SetLastWriteTime(old, DateTime.Now.AddDays(-8));
        File.SetLastWriteTime(recent, DateTime.Now.AddDays(-6));
        string today = Path.Combine(backup, "PosDataAutoExport" + DateTime.Now.ToString("yyyyMMdd") + ".DMP");
        // Removing any earlier dump from today means the later content check proves that this run
        // wrote the file.
        File.Delete(today);

        // Putting stubs/oracle first on PATH makes the exp started by the program resolve to the
        // stub.
        string path = Path.Combine(root, "stubs", "oracle") + ":" + Environment.GetEnvironmentVariable("PATH");

        // With the database unreachable the export fails: its error box shows and no backup is deleted.
        var psi = new ProcessStartInfo("mono", "c:/RES_POS/AutoDumpDB.exe 7") { WorkingDirectory = run, UseShellExecute = false };
        psi.EnvironmentVariables["PATH"] = path;
        psi.EnvironmentVariables["RES_POS_DB_PORT"] = "1";
        using (var p = Process.Start(psi))
        {
            // Waits up to 60 seconds for the error box window, and Run fails the test if it never
            // appears. Kill then ends the program, which is blocked on that box.
            Run("timeout", "60 xdotool search --sync --onlyvisible --name AutoDumpDB", run);
            p.Kill();
        }
        Assert.True(File.Exists(old));

        // The same retention argument with the default port, so this export succeeds.
        Run("mono", "c:/RES_POS/AutoDumpDB.exe 7", run, path);

        Assert.Contains("CREATE TABLE", File.ReadAllText(today), StringComparison.OrdinalIgnoreCase);
        Assert.False(File.Exists(old));
        Assert.True(File.Exists(recent));
    }
}
