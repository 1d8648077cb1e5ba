/*
 * Exports the RES_POS schema to a dump file named with today's date using the exp tool, then
 * deletes older dumps beyond a retention period given in days on the command line. The password
 * comes from the POS settings file. Pruning runs only after exp exits with zero. Any exception is
 * shown in a message box and the program then returns normally, including a failed export, a
 * missing or non-numeric argument, or a file error.
 */
using System;
using Microsoft.VisualBasic.CompilerServices;

namespace ConsoleApplication1 {
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute]
    sealed class Module1 {
        
        [STAThread]
        public static void Main() {
            string DumpFile = string.Empty;
            string[] args = null;
            string DumpPath = string.Empty;
            string STime = string.Empty;
            string ExpArgs = string.Empty;
            
            const string DatabaseName = "RES_POS";
            const string uid = "SA";
            // The password is the 密碼 line of the POS settings file, c:\RES_POS\POS.conf.
            string pwd = "";
            // pwd stays empty if the file or the line is missing; when several lines match, the
            // last one wins, and Substring(3) drops the two-character key and its equals sign.
            if (System.IO.File.Exists("C:\\RES_POS\\POS.conf"))
                foreach (string line in System.IO.File.ReadAllLines("C:\\RES_POS\\POS.conf"))
                    if (line.Trim().StartsWith("密碼=")) pwd = line.Trim().Substring(3);
            
    
            DumpPath = "C:\\RES_POS\\DB_BACKUP";
            args = System.Environment.GetCommandLineArgs();
    
            // The name uses eight digits for year, month and day, so two runs on the same day
            // write to the same file name.
            STime = Microsoft.VisualBasic.Strings.Format(Microsoft.VisualBasic.DateAndTime.Now, "yyyyMMdd");
            
            DumpFile = DumpPath + "\\PosDataAutoExport" + STime + ".DMP";
            
            try
            {
                string[] files;
               
                // The file token is quoted so that its backslashes reach exp as they stand where the
                // arguments are split shell-style (Mono); Windows strips the quotes.
                ExpArgs = uid + "/" + pwd + "@" + DatabaseName + " \"file=" + DumpFile + "\" owner=(" + uid + ") ";
                System.Diagnostics.ProcessStartInfo psi = new System.Diagnostics.ProcessStartInfo("exp", ExpArgs);
                psi.UseShellExecute = false;
                psi.CreateNoWindow = true;
                using (System.Diagnostics.Process p = System.Diagnostics.Process.Start(psi))
                {
                    p.WaitForExit();
                    // Throwing here skips pruning, so a failed export never deletes older dumps.
                    if (p.ExitCode != 0)
                    {
                        throw new Exception("Export failed with exit code " + p.ExitCode);
                    }
                }
         
                // The pattern also matches today's new dump, which its fresh timestamp keeps.
                files = System.IO.Directory.GetFileSystemEntries(DumpPath, "PosDataAutoExport*.DMP");

                foreach(string S_F in files)
                {
                    // args[0] is the program path, so args[1] is the first real argument. With 7,
                    // the cutoff is now minus 7 days: a file last written 8 days ago compares
                    // below zero and is deleted, while one from 6 days ago stays. The test uses
                    // the file's modification time, not the date in its name.
                    if (System.DateTime.Compare(Microsoft.VisualBasic.FileSystem.FileDateTime(S_F),
                            Microsoft.VisualBasic.DateAndTime.DateAdd(Microsoft.VisualBasic.DateInterval.Day,
                                (-Conversions.ToDouble(args[1])),
                                Microsoft.VisualBasic.DateAndTime.Now)) < 0)
                            if ((System.IO.File.Exists(S_F)))
                            {
                                Microsoft.VisualBasic.FileSystem.Kill(S_F);
                            }
                }
                       
           }
            catch (Exception ex)
            {
                // Sets the VB runtime error state to the exception while the box is shown, then
                // clears it.
                ProjectData.SetProjectError(ex);
                Microsoft.VisualBasic.Interaction.MsgBox(ex.ToString(), Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                ProjectData.ClearProjectError();
            }
       
            }
       

    }
}
