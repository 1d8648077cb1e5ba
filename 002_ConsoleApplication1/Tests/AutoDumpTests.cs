using System;
using System.Diagnostics;
using System.IO;
using Xunit;

public class AutoDumpTests
{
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
    public void Writes_todays_dump_and_deletes_those_older_than_the_retention_days()
    {
        string root = Root(), run = Path.Combine(root, "run", "autodump");
        Run("bash", "stubs/mariadb/start-db.sh", root);
        Run("bash", "stubs/layout.sh " + run, root);
        string backup = Path.Combine(run, "c:", "RES_POS", "DB_BACKUP");
        string old = Path.Combine(backup, "PosDataAutoExport20000101.DMP"), recent = Path.Combine(backup, "PosDataAutoExport20001231.DMP");
        File.WriteAllText(old, "");
        File.WriteAllText(recent, "");
        File.SetLastWriteTime(old, DateTime.Now.AddDays(-8));
        File.SetLastWriteTime(recent, DateTime.Now.AddDays(-6));
        string today = Path.Combine(backup, "PosDataAutoExport" + DateTime.Now.ToString("yyyyMMdd") + ".DMP");
        File.Delete(today);

        Run("mono", "c:/RES_POS/AutoDumpDB.exe 7", run, Path.Combine(root, "stubs", "oracle") + ":" + Environment.GetEnvironmentVariable("PATH"));

        Assert.Contains("CREATE TABLE", File.ReadAllText(today), StringComparison.OrdinalIgnoreCase);
        Assert.False(File.Exists(old));
        Assert.True(File.Exists(recent));
    }
}
