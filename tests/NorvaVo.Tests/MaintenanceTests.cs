using System;
using System.Collections.Concurrent;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using Gurock.SmartInspect;
using Xunit;

namespace NorvaVo.Tests
{
    /// <summary>
    /// Runs the maintenance window on a data folder made in a temp dir, the way the program starts it.
    /// </summary>
    public class MaintenanceTests : IDisposable
    {
        private readonly string root = Path.Combine(Path.GetTempPath(), "NorvaVo.Tests." + Guid.NewGuid().ToString("N"));
        private readonly string data;

        public MaintenanceTests()
        {
            data = Path.Combine(root, "Data");
            Directory.CreateDirectory(Path.Combine(root, "webserver", "htdocs"));
            Directory.CreateDirectory(Path.Combine(data, "Semaphores"));
            Directory.CreateDirectory(Path.Combine(data, "Backups"));
            File.WriteAllText(Path.Combine(root, "webserver", "htdocs", "aapp_offline.htm"), "offline");
            File.WriteAllText(Path.Combine(data, "tortatra.vdb4"), "db");
            File.WriteAllText(Path.Combine(data, "CellFormats.dat"), "formats");

            Program.RegAppDirectory = root;
            Program.RegDataDirectory = data;
            Program.RegLocalDataDirectory = data;
            Program.siLogger = new Session(Path.Combine(data, "NorvaVo.log"));
        }

        public void Dispose()
        {
            Directory.Delete(root, true);
        }

        private string Old(string name, int days)
        {
            string path = Path.Combine(data, name);
            File.WriteAllText(path, name);
            File.SetCreationTime(path, DateTime.Now.AddDays(-days));
            File.SetLastWriteTime(path, DateTime.Now.AddDays(-days));
            return path;
        }

        private static T Field<T>(MainForm form, string name)
        {
            return (T)typeof(MainForm).GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(form);
        }

        // Mono hands a worker's end to the thread that first ran a window, so every window here runs on that one thread.
        private static readonly BlockingCollection<ThreadStart> windowThread = StartWindowThread();

        private static BlockingCollection<ThreadStart> StartWindowThread()
        {
            var windows = new BlockingCollection<ThreadStart>();
            var thread = new Thread(() =>
            {
                foreach (ThreadStart window in windows.GetConsumingEnumerable())
                {
                    window();
                }
            });
            thread.IsBackground = true;
            thread.SetApartmentState(ApartmentState.STA);
            thread.Start();
            return windows;
        }

        /// <summary>
        /// Runs the form, set up by setUp, on the window thread until it closes.
        /// </summary>
        private static void Run(Action<MainForm> setUp)
        {
            Exception error = null;
            var closed = new ManualResetEventSlim();
            windowThread.Add(() =>
            {
                try
                {
                    var form = new MainForm();
                    setUp(form);
                    Application.Run(form);
                }
                catch (Exception ex)
                {
                    error = ex;
                }
                closed.Set();
            });
            Assert.True(closed.Wait(TimeSpan.FromSeconds(60)), "the maintenance window did not finish");
            if (error != null)
            {
                throw new Exception("The run failed", error);
            }
        }

        /// <summary>
        /// Runs the form until its worker is done, calls atEnd on the form's thread, then presses the Cancel button.
        /// </summary>
        private static void RunToEnd(Action<MainForm> atEnd)
        {
            Exception error = null;
            Run(form => Field<BackgroundWorker>(form, "backgroundWorker1").RunWorkerCompleted += (s, e) =>
            {
                try { atEnd(form); }
                catch (Exception ex) { error = ex; }
                Field<SimpleButton>(form, "btnCancel").PerformClick();
            });
            if (error != null)
            {
                throw new Exception("The run failed", error);
            }
        }

        [Fact]
        public void RefusedBackupSkipsTheDatabaseStepsCleansUpAndWaitsForTheUser()
        {
            Old(Path.Combine("Backups", "DB20200101000000.zip"), 15);
            string keptZip = Old(Path.Combine("Backups", "DB20200102000000.zip"), 10);
            string oldJpg = Old("Court1Cap.jpg", 8);
            string keptJpg = Old("Court2Cap.jpg", 6);
            string oldPng = Old("Court3Cap.png", 8);
            string oldLog = Old("TortaTra.log", 8);
            string offline = Path.Combine(root, "webserver", "htdocs", "app_offline.htm");
            File.WriteAllText(Path.Combine(data, "Semaphores", "TortaTra.inUse"), "");
            string alert = Path.Combine(data, "Semaphores", "alertCloseDBConnections.sema4");
            bool offlineWhileRunning = false, alerted = false;
            object[] steps = null;
            bool countdown = true;

            RunToEnd(form =>
            {
                offlineWhileRunning = File.Exists(offline);
                alerted = File.Exists(alert);
                steps = new[] { "ceBackup", "ceCeckDatabase", "cePackDB", "ceCleanup" }.Select(n => Field<CheckEdit>(form, n).EditValue).ToArray();
                countdown = Field<LabelControl>(form, "lblClosingInSeconds").Visible;
            });

            // The site is offline, and the database's users are asked to let go of it, while the window is up.
            Assert.True(offlineWhileRunning);
            Assert.False(File.Exists(offline));
            Assert.True(alerted);
            Assert.False(File.Exists(alert));
            // The licence refuses the backup zip: no step counts as done, and no countdown closes the window.
            Assert.Equal(new object[] { false, false, false, false }, steps);
            Assert.False(countdown);
            Assert.Empty(Directory.GetFiles(Path.Combine(data, "Backups"), "Logs*.zip"));
            Assert.True(File.Exists(Path.Combine(data, "Backups", "tortatra.vdb4")));
            // Backups go after 14 days, captures after 7; logs stay, as their archive was refused.
            Assert.Equal(new[] { keptZip }, Directory.GetFiles(Path.Combine(data, "Backups"), "DB*.zip"));
            Assert.False(File.Exists(oldJpg));
            Assert.True(File.Exists(keptJpg));
            Assert.False(File.Exists(oldPng));
            Assert.True(File.Exists(oldLog));
            Assert.False(File.Exists(Path.Combine(data, "CellFormats.dat")));

            string log = File.ReadAllText(Path.Combine(data, "NorvaVo.log"));
            Assert.Contains("Unable to zip db file", log);
            Assert.Contains("Unable to zip log files", log);
            Assert.Contains("Unable to unZip/Restore backup file", log);
            Assert.DoesNotContain("Backed up to", log);
            Assert.DoesNotContain("duplicate", log);
        }

        [Fact]
        public void ClosingWhileTheMaintenanceRunsWaitsForItsEnd()
        {
            bool? busyAtClose = null;

            // Cancel is pressed before the window has heard that its worker is done.
            Run(form =>
            {
                form.Load += (s, e) => Field<SimpleButton>(form, "btnCancel").PerformClick();
                form.FormClosed += (s, e) => busyAtClose = Field<BackgroundWorker>(form, "backgroundWorker1").IsBusy;
            });

            Assert.False(busyAtClose);
        }
    }
}
