/*
 * Runs one maintenance pass over the database under Program.RegDataDirectory, starting as soon as
 * the window is constructed. Construction puts an offline page and a close-connections semaphore
 * in place, stops the related services and starts a BackgroundWorker. The worker backs up, removes
 * duplicates, corrects fields, packs and cleans up, then restores the backup when maintSuccess
 * ends false. Worker and UI thread share plain bool fields: each stage sets its task flag and
 * maintSuccess, and ReportProgress values make the UI redraw ticks and crosses. Two one-second
 * timers drive a pack ticker and an auto-close countdown, and services restart only once the
 * worker has stopped.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Linq;
using System.ServiceProcess;
using System.Text;
using System.Windows.Forms;
using Gurock.SmartInspect;
using VistaDB;
using VistaDB.DDA;
using VistaDB.Diagnostic;
using DevExpress.XtraBars;
using VistaDB.Provider;
using nsoftware.IPWorksZip;
using DevExpress.XtraEditors;
using System.ComponentModel;

namespace NorvaVo
{
    /// <summary>
    /// The form is both the UI and the owner of every value the maintenance steps share, so one
    /// instance serves exactly one run; its constructor starts the work, and no public method
    /// exists to start another.
    /// </summary>
    public class MainForm : XtraForm
    {
        #region private Properties

        // sets up our SmartInspect Logger
        private Session siLogger { get; set; }

        /// <summary>
        /// Set only in backgroundWorker1_RunWorkerCompleted; when it ends true, both finished flags
        /// are raised and the close countdown can begin.
        /// </summary>
        private bool success { get; set; }
        /// <summary>
        /// Result carried from step to step. backupDB, deleteDupeComments and packDB overwrite it,
        /// cleanup and restoreDB AND their results into it, and a pending cancellation sets it
        /// false. Each later database step runs only while it is true, and a false value at the end
        /// triggers the restore.
        /// </summary>
        private bool maintSuccess { get; set; }

        /// <summary>
        /// Per-stage completion flags written on the worker thread and read by the progress and
        /// completion handlers to choose a tick or a cross; resetCheckEdits clears them together.
        /// </summary>
        private bool taskBackupFinished { get; set; }
        private bool taskDupesFinished { get; set; }
        private bool taskPackDBFinished { get; set; }
        private bool taskCleanupFinished { get; set; }
        /// <summary>
        /// Drives ceRefreshCellDisplayData; performMaintenance sets it true near the end of every
        /// run that gets past the backup step.
        /// </summary>
        private bool taskPaidBookingList { get; set; }
        private bool taskRestoreFinished { get; set; }

        /// <summary>
        /// Both must be true before closeWindow_Tick starts counting down. RunWorkerCompleted sets
        /// both together when success is true, so a run that ends with success false leaves the
        /// window open until the user closes it.
        /// </summary>
        private bool localMaintenanceFinished;
        private bool sharedMaintenanceFinished;
        /// <summary>
        /// Set when the user tries to close the form while the worker is still busy;
        /// RunWorkerCompleted checks it and issues the deferred Close once the worker has finished.
        /// </summary>
        private bool closeRequested;

        /// <summary>
        /// Both are WinForms timers, so their Tick handlers run on the UI thread; both close paths
        /// stop and dispose them, and closeWindow_Tick may dispose them before MainForm_FormClosing
        /// does so again.
        /// </summary>
        private Timer progressTimer;
        private Timer closeWindowTimer;

        /// <summary>
        /// startUp sets this to 10 before starting closeWindowTimer, so the countdown the user sees
        /// uses 10, not this initializer value.
        /// </summary>
        private int closeWindowTickCount = 30;
        /// <summary>
        /// Percentage fed to the bar while packing: it starts at 3, rises by 2 on each one-second
        /// tick while tickerActive is true, and returns to 3 on the first tick after packing stops.
        /// </summary>
        private int progressTickCount = 3;
        private int taskProgress { get; set; }

        /// <summary>
        /// Written by packDB on the worker thread and read by progress_Tick on the UI thread; it is
        /// set just before PackDatabase is called.
        /// </summary>
        private bool tickerActive;
        private bool packDBFailed;

        /// <summary>
        /// Zip path chosen by backupDB before it tries to compress; restoreDB extracts from this
        /// same path, so backupDB must have run earlier in the same run.
        /// </summary>
        private string backupDBPath { get; set; }

        /// <summary>
        /// Name of the current step in deleteDupeComments and in the Group loop of fixIndexNames,
        /// written before each step so the catch blocks can log where a failure happened.
        /// </summary>
        private string location {get; set;}
        /// <summary>
        /// Filled lazily by lockUnlockDB from Program.RegDataDirectory; writeSemaphore combines
        /// file names with it directly, so lockUnlockDB must run before writeSemaphore.
        /// </summary>
        private string sema4Dir { get; set; }

        /// <summary>
        /// Assigned once in startUp and copied into the RuntimeLicense of every Zip instance this
        /// class creates.
        /// </summary>
        private string zippLicenceCode { get; set; }

        private List<String> columnNames = new List<string>();

        private static Int32 viewPeriods { get; set; }
        private static Boolean display4Names { get; set; }
        private static Int32 pricingModel { get; set; }

        private CheckTableForDupes checkTableForDupes { get; set; }

        private List<Decimal> allBookingsList = new List<decimal>();

        /// <summary>
        /// Tags passed as the UserState of ReportProgress. The progress handler matches
        /// SwitchProgressBars by casting and the others by comparing their ToString text. PackingDB
        /// has no branch of its own, so only the percentage of 0 sent with it takes effect.
        /// </summary>
        private enum WorkerAction
        {
            LocalDB,
            SharedDB,
            Reset,
            ZipFailed,
            CreatingCellData,
            SwitchProgressBars,
            PackingDB
        }

        /// <summary>
        /// Chooses the direction of startStopServices: Stop during startUp before the worker
        /// starts, and Start from MainForm_FormClosing after the worker has stopped.
        /// </summary>
        private enum StartStopServices
        {
          Start,
          Stop
        }

        private Dictionary<Double, CellFormat> RegeneratedCellFormats = new Dictionary<Double, CellFormat>();

        /// <summary>
        /// Each value maps in deleteDupes to one table and the key column checked there for
        /// repeated values.
        /// </summary>
        private enum CheckTableForDupes
        {
            Members,
            acctAccounts,
            Inventory,
            BTable,
            SaleDetails,
            SalesSummary,
            Bookings
        };

        /// <summary>
        /// Chooses whether lockUnlockDB puts the semaphores and the offline page in place or
        /// removes them.
        /// </summary>
        private enum CreateDeleteSema4
        {
            Create,
            Delete
        };
        #endregion Private Properties

        #region Designer Fields

        private System.ComponentModel.IContainer components;
        private DevExpress.XtraEditors.CheckEdit ceBackup;
        private DevExpress.XtraEditors.CheckEdit ceCeckDatabase;
        private DevExpress.XtraEditors.CheckEdit cePackDB;
        private DevExpress.XtraEditors.CheckEdit ceRestoreDB;
        private DevExpress.XtraEditors.SimpleButton btnCancel;
        private DevExpress.XtraEditors.LabelControl lblClosingInSeconds;
        private DevExpress.XtraEditors.CheckEdit ceCleanup;
        private System.ComponentModel.BackgroundWorker backgroundWorker1;
        private DevExpress.XtraBars.BarManager barManager1;
        private DevExpress.XtraBars.Bar bar3;
        private DevExpress.XtraBars.BarDockControl barDockControlTop;
        private DevExpress.XtraBars.BarDockControl barDockControlBottom;
        private DevExpress.XtraBars.BarDockControl barDockControlLeft;
        private DevExpress.XtraBars.BarDockControl barDockControlRight;
        private DevExpress.XtraBars.BarStaticItem barStaticItemNowProcessing;
        private DevExpress.XtraBars.BarEditItem barEditItemProgressBar;
        private DevExpress.XtraEditors.Repository.RepositoryItemProgressBar repositoryItemProgressBar1;
        private DevExpress.XtraEditors.LabelControl lblDBinUse;
        private DevExpress.XtraEditors.LabelControl lblErrorMessage;
        private DevExpress.XtraEditors.CheckEdit ceRefreshCellDisplayData;
        private DevExpress.XtraBars.BarEditItem barEditItemProgressBarMarquee;
        private DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar repositoryItemMarqueeProgressBar1;
        private DevExpress.LookAndFeel.DefaultLookAndFeel defaultLookAndFeel1;

        #endregion Designer Fields

        #region Public Properties

        public static Dictionary<Double, CellFormat> CellFormats = new Dictionary<Double, CellFormat>();

        #endregion Public Properties
        #region Class Constructors

        /// <summary>
        /// InitializeComponent must run first, because startUp reads the designer controls and
        /// starts backgroundWorker1, whose DoWork, ProgressChanged and RunWorkerCompleted handlers
        /// are wired there.
        /// </summary>
        public MainForm()
        {
            InitializeComponent();
            startUp();
        }

        #endregion Class Constructors

        #region Private Methods
/// <summary>
/// Initialise the form
/// </summary>
        private void startUp()
        {
            // Reuses Program.siLogger rather than creating a session here; every log call in this
            // class goes through this one session.
            siLogger = Program.siLogger;

            // The same value is copied into every Zip created by backupDB, cleanup and restoreDB.
            zippLicenceCode = "IPWORKSZIP_RUNTIME_LICENSE_PLACEHOLDER";

            #region Progress Bars

             // The determinate bar shows backup progress. The marquee bar stays hidden until the
             // worker reports SwitchProgressBars after the backup, and it takes the determinate
             // bar's width so the status bar keeps its layout when the two swap.
             barEditItemProgressBarMarquee.Visibility = BarItemVisibility.Never; // hide initially
             barEditItemProgressBarMarquee.AutoFillWidth = true;
             barEditItemProgressBarMarquee.Width = barEditItemProgressBar.Width;        

            #endregion Progress Bars

            defaultLookAndFeel1.LookAndFeel.SetSkinStyle("Glass Oceans");
            // Clears the task flags and check boxes before the worker starts, so no leftover value
            // can show a tick for a step that has not run.
            resetCheckEdits();
            btnCancel.Focus();
            lblDBinUse.Text = String.Empty;
            lblErrorMessage.Text = String.Empty;

            // aapp_offline.htm is a template. Copying it to app_offline.htm under htdocs puts the
            // offline page in place, and every close path deletes that copy again.
            string doClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\aapp_offline.htm");
            string doneClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\app_offline.htm");

            if (File.Exists(doClosingHTM))
            {
                File.Copy(doClosingHTM, doneClosingHTM, true);
            }

            string doClose = Path.Combine(Program.RegDataDirectory, @"Semaphores\alertCloseDBConnections.sema4");

            // Any *.inUse file in the Semaphores folder is taken to mean a client still holds the
            // database. The folder must exist: Directory.GetFiles throws otherwise, and the
            // constructor has no handler for that.
            var inUseFiles =  Directory.GetFiles(Path.Combine(Program.RegDataDirectory, @"Semaphores"), "*.inUse", SearchOption.TopDirectoryOnly);
            if (inUseFiles.Length > 0)
            {
                // The pause happens only when this call creates the semaphore; if the file already
                // exists, no wait is added.
                if (!File.Exists(doClose))
                {
                    File.WriteAllText(doClose, "DB Maintenance in progress");
                    System.Threading.Thread.Sleep(5000);    // 5 second pause may give tortatra main and service threads time to close connections
                }
            }

            // Runs on the UI thread before the worker starts, and for each running service it
            // waits up to 60 seconds for it to stop, so the window can take that long per service
            // to appear responsive.
            startStopServices(StartStopServices.Stop);

            // Start the background worker thread
            backgroundWorker1.RunWorkerAsync();

            // Create timer to check when the maintenance routines are done
            closeWindowTimer = new Timer();
            closeWindowTimer.Interval = 1000;
            closeWindowTimer.Tick += new EventHandler(closeWindow_Tick);
            // Worked example: with 10, the first tick after both finished flags are true shows 9
            // seconds, and the tenth such tick reaches 0 and closes the form, about ten seconds
            // later.
            closeWindowTickCount = 10;
            closeWindowTimer.Start();

            // Create timer to toggle the progress bar
            progressTimer = new Timer();
            progressTimer.Interval = 1000;
            progressTimer.Tick += new EventHandler(progress_Tick);
            // progress_Tick reports only while tickerActive is true, so this timer runs for the
            // whole life of the form without moving the bar outside packing.
            progressTimer.Start();
        }

        /// <summary>
        /// Reset the display
        /// </summary>
        private void resetCheckEdits()
        {
            // Called from startUp and from the progress handler on WorkerAction.Reset; clearing
            // the flags matters because both handlers turn them straight into ticks or crosses.
            taskDupesFinished = false;
            taskPackDBFinished = false;
            taskRestoreFinished = false;
            taskCleanupFinished = false;
            taskBackupFinished = false;
            taskPaidBookingList = false;

            // Null clears any earlier checked or unchecked state on the read-only check edits
            // before the worker reports.
            ceBackup.EditValue = null;
            ceCeckDatabase.EditValue = null;
            cePackDB.EditValue = null;
            ceCleanup.EditValue = null;
            ceRestoreDB.EditValue = null;
            ceRefreshCellDisplayData.EditValue = null;

            lblClosingInSeconds.Visible = false;
            // The countdown label is shown again by closeWindow_Tick once both finished flags are
            // set; ceRestoreDB stays hidden, so restore results appear only in the log.
            ceRestoreDB.Visible = false;
        }
        /// <summary>
        /// Cleans up files, restarts services and stops the timers
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void MainForm_FormClosing(object sender, FormClosingEventArgs e)
        {
            // Wait for the background thread to stop before releasing the database
            if (backgroundWorker1 != null && backgroundWorker1.IsBusy)
            {
                // Closing is refused while the worker runs. CancelAsync only sets
                // CancellationPending, which performMaintenance polls between steps.
                // closeRequested makes RunWorkerCompleted call Close again, and that call passes
                // this check because the worker is no longer busy.
                backgroundWorker1.CancelAsync();
                closeRequested = true;
                e.Cancel = true;
                return;
            }

            // Reached only once the worker is idle, so services restart after all database work
            // has stopped.
            startStopServices(StartStopServices.Start);

            string doneClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\app_offline.htm");

            string doClose = Path.Combine(Program.RegDataDirectory, @"Semaphores", "alertCloseDBConnections.sema4");
            
            // Deleting the semaphore and offline page here covers closes that bypass
            // btnCancel_Click and the countdown, such as the title bar button.
            if (File.Exists(doClose))
            {
                File.Delete(doClose);
            }

            if (File.Exists(doneClosingHTM))
            {
                File.Delete(doneClosingHTM);
            }

            // closeWindow_Tick may already have disposed these timers before calling Close; each
            // is stopped first if still enabled, then disposed.
            if (progressTimer.Enabled)
            {
                progressTimer.Stop();
            }
            progressTimer.Dispose();

            if (closeWindowTimer.Enabled)
            {
                closeWindowTimer.Stop();
            }
            closeWindowTimer.Dispose();
        }
/// <summary>
/// Closes the window after counting down
/// </summary>
/// <param name="sender"></param>
/// <param name="e"></param>
        private void closeWindow_Tick(Object sender, EventArgs e)
        {
            // Does nothing until RunWorkerCompleted has set both flags; from then each one-second
            // tick counts down once and refreshes the label.
            if (localMaintenanceFinished && sharedMaintenanceFinished)
            {
                // The button keeps the same Click handler, so Close Window goes through
                // btnCancel_Click; hiding bar3 removes the status text and both progress bars.
                btnCancel.Text = "Close Window";
                closeWindowTickCount--;
                bar3.Visible = false;
                lblClosingInSeconds.Visible = true;
                lblClosingInSeconds.Text = String.Format("This window will close in {0} seconds.", closeWindowTickCount);

                // The semaphore and offline page are deleted on every countdown tick; File.Exists
                // turns the repeats after the first into no-ops.
                string doClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\app_offline.htm");

                string doClose = Path.Combine(Program.RegDataDirectory, @"Semaphores\alertCloseDBConnections.sema4");
                
                if (File.Exists(doClose))
                {
                    File.Delete(doClose);
                }

                if (File.Exists(doClosingHTM))
                {
                    File.Delete(doClosingHTM);
                }

                // At zero the worker is cancelled if still busy and both timers are disposed
                // before Close, which then runs MainForm_FormClosing.
                if (closeWindowTickCount < 1)
                {
                    // If the background thread is still active then cancel it
                    if (backgroundWorker1 != null)
                    {
                        if (backgroundWorker1.IsBusy)
                        {
                            backgroundWorker1.CancelAsync();
                        }
                    }
                    if (closeWindowTimer != null)
                    {
                        closeWindowTimer.Dispose();
                    }
                    if (progressTimer != null)
                    {
                        progressTimer.Dispose();
                    }

                    Close();
                }
            }
        }
/// <summary>
/// Cancels the window
/// </summary>
/// <param name="sender"></param>
/// <param name="e"></param>
        private void btnCancel_Click(object sender, EventArgs e)
        {
            // Removes the offline page and semaphore at once, then asks the worker to stop. If the
            // worker is still busy, MainForm_FormClosing refuses this Close and RunWorkerCompleted
            // repeats it later.
            string doneClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\app_offline.htm");

            string doClose = Path.Combine(Program.RegDataDirectory, @"Semaphores\alertCloseDBConnections.sema4");
            
            if (File.Exists(doClose))
            {
                File.Delete(doClose);
            }

            if (File.Exists(doneClosingHTM))
            {
                File.Delete(doneClosingHTM);
            }

            backgroundWorker1.CancelAsync();
            Close();
        }


        #region Background worker progress changed

        /// <summary>
        /// Update the form after the local and/or shared DB maintenance
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void backgroundWorker1_ProgressChanged(object sender, ProgressChangedEventArgs e)
        {
#region Update the display

            // Runs on the UI thread for each ReportProgress call. The percentage and UserState
            // select independent branches, so one report can change the label, the bar value and
            // the check boxes together.
            if (e.UserState != null)
            {
                // The direct cast requires UserState to be a WorkerAction whenever it is not null.
                if ((WorkerAction)e.UserState == WorkerAction.SwitchProgressBars)
                {
                    barEditItemProgressBar.Visibility = BarItemVisibility.Never;
                    barEditItemProgressBarMarquee.Visibility = BarItemVisibility.Always;
                }
            }

            if (e.UserState != null)
            {
                // LocalDB and SharedDB only replace the label text with the directory being
                // maintained.
                if (e.UserState.ToString() == WorkerAction.LocalDB.ToString())
                {
                    lblDBinUse.Text = String.Format("Performing maintenance on local database:{0}{1}", Environment.NewLine, Program.RegLocalDataDirectory);
                }
            }

             if (e.UserState != null)
             {
                 if (e.UserState.ToString() == WorkerAction.SharedDB.ToString())
                 {
                     lblDBinUse.Text = String.Format("Performing maintenance on shared database:{0}{1}", Environment.NewLine, Program.RegDataDirectory);
                 }
             }

            // Reset, ZipFailed and CreatingCellData are honoured only together with a percentage
            // of 0.
            if (e.ProgressPercentage == 0 && e.UserState != null && e.UserState.ToString() == WorkerAction.Reset.ToString())
            {
                resetCheckEdits();
            }

            // Sent by backupDB and by cleanup when the zip library raises error 111. It forces the
            // backup box to a cross and shows the exclusive-use message, even when the failure
            // came from zipping the logs.
            if (e.ProgressPercentage == 0 && e.UserState != null && e.UserState.ToString() == WorkerAction.ZipFailed.ToString())
            {
                ceBackup.CheckState = CheckState.Unchecked;
                lblErrorMessage.Text = String.Format("Unable to get exclusive use of TortaTra database.{0}Please make sure TortaTra is not running and try again.", Environment.NewLine);
            }

            if (e.ProgressPercentage == 0 && e.UserState != null && e.UserState.ToString() == WorkerAction.CreatingCellData.ToString())
            {
                barStaticItemNowProcessing.Caption = "Creating Cell Display Data";
            }

            // Percent 0 rewinds the determinate bar at the start of each step.
            if (e.ProgressPercentage == 0)
            {
                barEditItemProgressBar.EditValue = e.ProgressPercentage;
            }

            // Checked on every report. Because taskBackupFinished is set whatever backupDB
            // returned, this can show a tick that the next percent-1 refresh turns into a cross
            // when maintSuccess is false.
            if (taskBackupFinished)
            {
                ceBackup.EditValue = true;
            }
            // Percent 1 is the refresh sent after each step: every box is recomputed from
            // maintSuccess and its own flag, so a later failure that clears maintSuccess turns
            // earlier ticks into crosses. The row scans in deleteDupeComments can also produce 1
            // mid-step, which triggers the same refresh.
            if (e.ProgressPercentage == 1 )
            {
                if(maintSuccess && taskBackupFinished)
                {
                    ceBackup.EditValue = true;
                }
                else
                {
                    ceBackup.EditValue = false;
                }

                if (maintSuccess && taskDupesFinished)
                {                    
                    ceCeckDatabase.EditValue = true;
                }
                else
                {
                    ceCeckDatabase.EditValue = false;
                }
                if (maintSuccess && taskPackDBFinished)
                {
                    cePackDB.EditValue = true;
                }
                else
                {
                    cePackDB.EditValue = false;
                }
                if (maintSuccess && taskCleanupFinished)
                {                    
                    ceCleanup.EditValue = true;
                }
                else
                {
                    ceCleanup.EditValue = false;
                }
                if (maintSuccess && taskPaidBookingList)
                {
                    ceRefreshCellDisplayData.EditValue = true;
                }
                else
                {
                    ceRefreshCellDisplayData.EditValue = false;
                }

            }

            // Only values of 2 and above reach the bar here; percent 1 never moves it and only
            // triggers the refresh above.
            if (e.ProgressPercentage > 1)
            {
                barEditItemProgressBar.EditValue = e.ProgressPercentage;
            }


#endregion Update the display


        }
#endregion Background worker progress changed

        #region Background worker run worker completed

        /// <summary>
        /// Update the form after the local and/or shared DB maintenance
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void backgroundWorker1_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // Runs on the UI thread after DoWork returns, whether it finished, was cancelled or
            // threw; it repaints the boxes with the same rules as a percent-1 report and does not
            // read e.Error or e.Cancelled.
            if (maintSuccess && taskBackupFinished)
            {
                ceBackup.EditValue = true;
            }
            else
            {
                ceBackup.EditValue = false;
                success = false;
            }

            if (maintSuccess && taskDupesFinished)
            {
                ceCeckDatabase.EditValue = true;
            }
            else
            {
                ceCeckDatabase.EditValue = false;
                success = false;
            }

            if (maintSuccess && taskPackDBFinished)
            {
                cePackDB.EditValue = true;
            }
            else
            {
                cePackDB.EditValue = false;
                success = false;
            }

            // This branch assigns success both ways, so the test below depends only on
            // maintSuccess and the cleanup flag; the false values set by the branches above are
            // overwritten here.
            if (maintSuccess && taskCleanupFinished)
            {
                ceCleanup.EditValue = true;
                success = true;
            }
            else
            {
                ceCleanup.EditValue = false;
                success = false;
            }

            // With success true, both finished flags end true whatever their earlier values, which
            // starts the countdown in closeWindow_Tick; with success false neither changes and the
            // window stays open.
            if (success)
            {
                if (localMaintenanceFinished)
                {
                    sharedMaintenanceFinished = true;
                }
                else
                {
                    localMaintenanceFinished = true;                    
                }

                #region Kill switch for error response to dupes
                sharedMaintenanceFinished = true;
                localMaintenanceFinished = true;
                #endregion Kill switch for error response to dupes 
            }

            // ## 30.03.2012     clear pool connections from current proccess
            VistaDBConnection.ClearAllPools();

            // Close the window if closing was requested while the maintenance was running
            if (closeRequested)
            {
                // Deferred close requested while the worker was busy; MainForm_FormClosing now
                // finds the worker idle, restarts the services and removes the offline files.
                Close();
            }
        }
#endregion Background worker run worker completed

        #region Doing the work

        /// <summary>
        /// Do the maintenance
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void backgroundWorker1_DoWork(object sender, DoWorkEventArgs e)
        {
            // With no data directory configured the worker ends at once; RunWorkerCompleted then
            // sees every flag false and leaves the window open.
            if (!String.IsNullOrEmpty(Program.RegDataDirectory))
            {
                siLogger.LogMessage("Perform maintenance on database at {0}", Program.RegDataDirectory);
                // performMaintenance has no exception handler of its own, so an exception that
                // escapes a step ends DoWork and reaches RunWorkerCompleted as e.Error, skipping
                // the remaining steps and the restore.
                performMaintenance(Program.RegDataDirectory);
            }
        }

        /// <summary>
        /// Method does the actual maintenance
        /// </summary>
        private void performMaintenance(string DBLocation)
        {

            #region Backup database

            // Update the label to indicate the maintenance in progress
            barStaticItemNowProcessing.Caption = "Backing up database.";

            // Maintenance
            // 1. Back it up
            backupDB(DBLocation);
            // Set whatever backupDB returned. The step's real outcome is in maintSuccess, which
            // gates every database step that follows.
            taskBackupFinished = true;

            // Change progress bar to continuous progress
            backgroundWorker1.ReportProgress(0, WorkerAction.SwitchProgressBars);

            // Check if a cancellation was requested
            if (backgroundWorker1.CancellationPending)
            {
                // A cancel seen here returns before any change to the database and without a
                // restore, since only the backup zip has been written so far.
                return;
            }

            #endregion Backup database



#region Delete hard fk duplicates

            // Each call is independent: deleteDupes logs its own read and rebuild failures and
            // does not touch maintSuccess, so one table failing does not stop the others from
            // being processed.
            if (maintSuccess)
            {
                // Update the label to indicate the maintenance in progress
                barStaticItemNowProcessing.Caption = "Checking DB table for dupe indices:";
                backgroundWorker1.ReportProgress(0);

                deleteDupes(CheckTableForDupes.acctAccounts);
                deleteDupes(CheckTableForDupes.Members);
                deleteDupes(CheckTableForDupes.Inventory);
                deleteDupes(CheckTableForDupes.BTable);
                deleteDupes(CheckTableForDupes.SaleDetails);
                deleteDupes(CheckTableForDupes.SalesSummary);
                deleteDupes(CheckTableForDupes.Bookings);

                // This refresh still shows ceCeckDatabase as a cross, because taskDupesFinished is
                // set only after deleteDupeComments below.
                backgroundWorker1.ReportProgress(1);
            }


            // Check if a cancellation was requested
            if (backgroundWorker1.CancellationPending)
            {
                // Clearing maintSuccess on cancel skips every later database step and makes the
                // restore at the end run.
                maintSuccess = false;
            }
#endregion Delete hard fk duplicates


            #region Delete SS and SD and Bookings dupes

            if (maintSuccess)
            {
                // Update the label to indicate the maintenance in progress
                barStaticItemNowProcessing.Caption = "Checking database for errors:";
                backgroundWorker1.ReportProgress(0);

                // Its result also becomes maintSuccess, so a database error here skips packing and
                // leads to the restore.
                deleteDupeComments(DBLocation);  // Remove dupe Sales Summary entries

                // Set whether or not deleteDupeComments succeeded; the box still shows a cross
                // through maintSuccess when it failed.
                taskDupesFinished = true;
                backgroundWorker1.ReportProgress(1);
            }

            // Check if a cancellation was requested
            if (backgroundWorker1.CancellationPending)
            {
                maintSuccess = false;
            }

            #endregion Delete SS and SD and Bookings dupes

            
            #region Pack

            if (maintSuccess)
            {
                // Update the label to indicate the maintenance in progress
                barStaticItemNowProcessing.Caption = "Packing database:";
                backgroundWorker1.ReportProgress(0, WorkerAction.PackingDB);
                // packDB makes up to three attempts with a five-second pause after each failure,
                // so this step can take fifteen seconds or more while the file stays locked.
                packDB(DBLocation);
                taskPackDBFinished = true;
                backgroundWorker1.ReportProgress(1);
            }

            // Check if a cancellation was requested
            if (backgroundWorker1.CancellationPending)
            {
                maintSuccess = false;
            }

            #endregion Pack            

            #region Delete old logs and backups 

            // Cleanup runs whatever maintSuccess is, so old backups and logs are handled even
            // after a failed step; a cleanup failure in turn clears maintSuccess and leads to the
            // restore.
            barStaticItemNowProcessing.Caption = "Cleanup files:";
            backgroundWorker1.ReportProgress(0);

            cleanup(DBLocation);    // delete old logs, backups, images etc.

            taskCleanupFinished = true;
            backgroundWorker1.ReportProgress(1);

            // Check if a cancellation was requested
            if (backgroundWorker1.CancellationPending)
            {
                maintSuccess = false;
            }

            #endregion Delete old logs and backups

            #region Delete cell format file
                // This file is needed to format the cells that drawn the open play bookings. removing this file forces a regeneration of cell display formats within TortaTra
                barStaticItemNowProcessing.Caption = "Clear Cell format file.";
                backgroundWorker1.ReportProgress(0);
                // The result of deleteCellFormatFile is ignored and never affects maintSuccess.
                deleteCellFormatFile(DBLocation);

            #endregion Delete cell format file

            #region Delete Paid Bookings

                // Set without any work of its own, so ceRefreshCellDisplayData ends up reflecting
                // maintSuccess alone.
                taskPaidBookingList = true;

            #endregion Delete Paid Bookings
             
            // Restore the database
            if (!maintSuccess)
            {
                // Update the label to indicate the maintenance in progress
                barStaticItemNowProcessing.Caption = "Restore database.";
                // Reached when any step failed or a cancel arrived after the backup; restoreDB
                // extracts every entry of the zip named in backupDBPath into the data folder.
                backgroundWorker1.ReportProgress(0);
                restoreDB(DBLocation); // Restore the previous database after a failed upgrade
                // Set whether or not restoreDB succeeded; its own result is ANDed into
                // maintSuccess, which is already false here.
                taskRestoreFinished = true;
                backgroundWorker1.ReportProgress(1);

            }

            backgroundWorker1.Dispose();
        }


        /// <summary>
        /// Zip the database
        /// </summary>
        /// <returns>A logical valu of <see cref="bool"/></returns>
        private bool backupDB(string DBLocation)
        {
            // Stays false until Compress returns and the copy is removed; every exception is
            // logged here rather than thrown to performMaintenance.
            Boolean result = false;

            #region Global variable to hold backed up file's location

            if (!Directory.Exists(Path.Combine(DBLocation, "Backups")))
            {
                Directory.CreateDirectory(Path.Combine(DBLocation, "Backups"));
            }


            // The db file to zip
            string sourceFile = Path.Combine(DBLocation, @"tortatra.vdb4");

            // The db file to copy and zip
            string destFile = Path.Combine(DBLocation, @"Backups", @"tortatra.vdb4");

            // Name the zip file DByyyyMMddHHmmss.zip
            String zipFile = Path.Combine(DBLocation, "Backups", String.Format("DB{0:yyyyMMddHHmmss}.zip", DateTime.Now));
            // Recorded before compression, so restoreDB has a path to extract from; the
            // yyyyMMddHHmmss stamp gives each run its own archive name in Backups.
            backupDBPath = zipFile;

            #endregion Global variable to hold backed up file's location

            // Clearing pools closes connections pooled by this process before the file is copied.
            VistaDBConnection.ClearAllPools();

            // The database is copied first and the copy is zipped, so the archive is built from a
            // snapshot; if the source file is missing no copy is made.
            if (File.Exists(sourceFile))
            {
                // Copy the tortatra.vdb4 file into the Backups folder
                File.Copy(sourceFile, destFile, true);
            }
                        
            try
            {
                // Zip the backup
                using (Zip zippy = new Zip())
                {
                    zippy.RuntimeLicense = zippLicenceCode;

                    // OnProgress forwards PercentProcessed to ReportProgress, moving the
                    // determinate bar while the backup compresses; values 0 and 1 take the special
                    // branches of the progress handler.
                    zippy.OnProgress += new Zip.OnProgressHandler(zip1_OnProgress);
                    zippy.OnEndFile += new Zip.OnEndFileHandler(zippy_OnEndFile);

                    zippy.ArchiveFile = zipFile;
                    // Files.Clear empties the component's file list before the single copied file
                    // is added, without recursing into subfolders.
                    zippy.RecurseSubdirectories = false;
                    zippy.Files.Clear();
                    zippy.IncludeFiles(destFile);
                    zippy.Compress();

                    // Delete the copied .vdb4 file
                    if (File.Exists(destFile))
                    {
                        // The copy is deleted only after Compress returns; if compression throws,
                        // the copy stays in Backups.
                        File.Delete(destFile);
                    }

                    result = true;
                } // End using (nsoftware.IPWorksZip.Zip zippy = new nsoftware.IPWorksZip.Zip())
            } // End try
            catch (nsoftware.IPWorksZip.IPWorksZipException ZIPe)
            {
                result = false;
                siLogger.LogException(String.Format("Zip error [{0}]. Unable to zip db file [{1}].", ZIPe.Code, backupDBPath), ZIPe);

                if (ZIPe.Code == 111)   // File is in use 
                {
                    // Only this error code raises the ZipFailed message in the window; other zip
                    // errors are only logged.
                    backgroundWorker1.ReportProgress(0, WorkerAction.ZipFailed);
                }
            }
            catch (Exception ex)
            {
                result = false;
                siLogger.LogException("Unable to zipup backup file.", ex);
            }

            if(result)
            {
                siLogger.LogMessage("Backed up to {0}.", zipFile);
            }

            // backupDB is the first step, so this assignment sets the starting value of
            // maintSuccess for the whole run.
            maintSuccess = result;
            return result;
        }

        #region Zip Progress Events (background related as we are changing a control)

        /// <summary>
        /// ReportProgress hands the percentage to backgroundWorker1_ProgressChanged on the UI
        /// thread, so the library's event never touches the controls directly.
        /// </summary>
        private void zip1_OnProgress(object sender, nsoftware.IPWorksZip.ZipProgressEventArgs e)
        {
            backgroundWorker1.ReportProgress(e.PercentProcessed); 
        }

        void zippy_OnEndFile(object sender, nsoftware.IPWorksZip.ZipEndFileEventArgs e)
        {
        }

        #endregion Zip Progress Events (background related as we are changing a control)

        #region Delete dupes
        /// <summary>
        /// Delete duplicate comments and sales summaries, and fix balances and empty booking player numbers
        /// </summary>
        private bool deleteDupeComments(string DBLocation)
        {
            // Stays true only if every query and update in the try succeeds. The first exception
            // ends all remaining work, and whatever ran before it stays in the database, since no
            // transaction is used.
            bool result = true;

            VistaDB.Provider.VistaDBConnection.ClearAllPools();

            // The path comes from Program.RegDataDirectory rather than the DBLocation argument;
            // DoWork passes that same directory, so the two agree.
            String vDBLocationFile = Path.Combine(Program.RegDataDirectory, "TortaTra.vdb4");

            // (db) - connection to DB which is being upgraded
            string sSQLConnString = String.Format("Data Source = {0};Pooling=true", vDBLocationFile);
            // Pooling is on, but ClearAllPools runs before and after this method, so no pooled
            // handle from here outlives it into packDB.
            VistaDBConnection myDBConnection = new VistaDBConnection(sSQLConnString);

            VistaDBCommand myDBInQuery = myDBConnection.CreateCommand();

            try
            {

            #region Delete Comments dupes              

                siLogger.LogMessage("Delete duplicate comments.");   
             
                myDBConnection.Open();                

                #region Details table

                location = "Delete duplicate comments";                

                List<Int64> uniqueList = new List<Int64>();
                List<Int64> commentDuplicates = new List<Int64>();

                myDBInQuery.CommandText = "SELECT COUNT(ID) FROM comments";
                // Held as Decimal so the progress division below is not integer division; with 0
                // rows the reader loop never runs, so there is no division by zero.
                Decimal rowCount = Convert.ToInt32(myDBInQuery.ExecuteScalar());

                // The first row seen for each CommentID is kept, and later rows with the same
                // CommentID have their ID collected for deletion, so which row survives follows
                // the reader's order.
                myDBInQuery.CommandText = "SELECT ID, CommentID FROM comments";
                Decimal counter = 0;
                using (VistaDBDataReader DataReader = myDBInQuery.ExecuteReader())
                {
                    while (DataReader.Read())
                    {
                        counter++;
                        Int64 commentID = Convert.ToInt64(DataReader["CommentID"]);
                        if (uniqueList.Contains(commentID))
                        {
                            Int32 ID = Convert.ToInt32(DataReader["ID"]);
                            commentDuplicates.Add(ID);
                        }
                        else
                        {
                            uniqueList.Add(commentID);
                        }
                        // Worked example: with rowCount 400 and counter 6, 6/400*100 is 1.5,
                        // truncated to 1, which the progress handler treats as its refresh signal
                        // rather than a bar value.
                        int currentProgress = Convert.ToInt32(Math.Truncate((counter / rowCount) * 100));
                        backgroundWorker1.ReportProgress(currentProgress);
                    }
                } // End using (VistaDBDataReader DataReader = myDBCommand.ExecuteReader())

                if (commentDuplicates.Count > 0)
                {
                    siLogger.LogMessage("Removing {0} duplicates.", commentDuplicates.Count);

                    // The parameter is added once and its value changed per delete; the deletes
                    // run after the reader has been disposed, on the same command object.
                    myDBInQuery.Parameters.Add("@Dupe", VistaDBType.BigInt);
                    for (int i = 0; i < commentDuplicates.Count; i++)
                    {
                        myDBInQuery.Parameters["@Dupe"].Value = commentDuplicates[i];
                        myDBInQuery.CommandText = "DELETE Comments WHERE ID = @Dupe";

                        myDBInQuery.ExecuteNonQuery();
                    }
                    
                }
                else
                {
                    siLogger.LogMessage("No dupe Comments found.");
                }

                #endregion Details table

            #endregion Delete Comments dupes

            #region Delete SaleSummary dupes

                siLogger.LogMessage("Delete duplicate SalesSummary.");   

                location = "Delete duplicate SalesSummary";

                // The collected ID list is emptied and reused for SalesSummary; this section keys
                // on salesSummaryList, not uniqueList.
                uniqueList.Clear();
                commentDuplicates.Clear();

                List<Double> salesSummaryList = new List<Double>();

                #region salesSummary

                myDBInQuery.CommandText = "SELECT COUNT(ID) FROM SalesSummary";
                rowCount = Convert.ToInt32(myDBInQuery.ExecuteScalar());

                // Same keep-first rule as for comments, keyed on SaleNumber read as Double.
                myDBInQuery.CommandText = "SELECT ID, SaleNumber FROM SalesSummary";
                counter = 0;
                using (VistaDBDataReader DataReader = myDBInQuery.ExecuteReader())
                {
                    while (DataReader.Read())
                    {
                        counter++;
                        Double saleNumber = Convert.ToDouble(DataReader["SaleNumber"]);
                        if (salesSummaryList.Contains(saleNumber))
                        {
                            Int32 ID = Convert.ToInt32(DataReader["ID"]);
                            commentDuplicates.Add(ID);
                        }
                        else
                        {
                            salesSummaryList.Add(saleNumber);
                        }
                        int currentProgress = Convert.ToInt32(Math.Truncate((counter / rowCount) * 100));
                        backgroundWorker1.ReportProgress(currentProgress);
                    }
                } // End using (VistaDBDataReader DataReader = myDBCommand.ExecuteReader())

                if (commentDuplicates.Count > 0)
                {
                    siLogger.LogMessage("Removing {0} duplicates.", commentDuplicates.Count);

                    myDBInQuery.Parameters.Add("@Dupe", VistaDBType.BigInt);
                    for (int i = 0; i < commentDuplicates.Count; i++)
                    {
                        myDBInQuery.Parameters["@Dupe"].Value = commentDuplicates[i];
                        myDBInQuery.CommandText = "DELETE SalesSummary WHERE ID = @Dupe";

                        myDBInQuery.ExecuteNonQuery();
                    }
                }
                else
                {
                    siLogger.LogMessage("No dupe SalesSummary found.");
                }                

                #endregion salesSummary    

            #endregion Delete SaleSummary dupes

            #region Fix OSBalance

                location = "check OSBalances";

                // Only rows with a null OSBalance are recalculated; for example SaleTotal 100,
                // TotalReceived 60, Discounts 10 and Surcharges 5 give 100 - 60 - 10 + 5 = 35.
                myDBInQuery.CommandText = "UPDATE SalesSummary SET OSBalance = SaleTotal - TotalReceived - Discounts + Surcharges WHERE OSBalance IS NULL";
                Int32 fixedOS = myDBInQuery.ExecuteNonQuery();

                if (fixedOS > 0)
                {
                    siLogger.LogMessage("Fixed [{0}] records for OSBalance = null", fixedOS);
                }
                else
                {
                    siLogger.LogMessage("No records where OSBalance = null found");
                }

            #endregion Fix OSBalance        

            #region Fix P Number

                location = "check empty Booking P numbers";

                // Three UPDATE statements in one command text set empty P2Number, P3Number and
                // P4Number values to the string '0'; rows holding NULL in those columns do not
                // match = '' and stay as they are.
                myDBInQuery.CommandText = "UPDATE Bookings SET P2Number = '0' WHERE P2Number = ''; UPDATE Bookings SET P3Number = '0' WHERE P3Number = ''; UPDATE Bookings SET P4Number = '0' WHERE P4Number = ''";
                myDBInQuery.ExecuteNonQuery();
                
            #endregion Fix P Number        

            } // End try
				catch (VistaDBException vdbe)
				{
					result = false;
					siLogger.LogException(String.Format("VistaDB error[{0}] Error Location [{1}] ", vdbe.ErrorId, location), vdbe);
				}
				catch (Exception ex)
				{
					result = false;
					siLogger.LogException(String.Format("Remove duplicates etc. failed: [{0}]", location), ex);
				}
				finally
				{
					// Closed and disposed in finally so the file is released whether or not a step
					// threw.
					myDBConnection.Close();
					myDBInQuery.Dispose();
					myDBConnection.Dispose();
				}

            VistaDBConnection.ClearAllPools();

            // performMaintenance calls this only while maintSuccess is true, so this assignment
            // either keeps it true or turns it false.
            maintSuccess = result;
            return result;

        }

        #endregion Delete dupes

        #region Pack DB and update the cell format data
        /// <summary>
        /// Compact the db
        /// </summary>
        private bool packDB(String DBLocation)
        {
            bool result = false;
            // The semaphores and offline page are put in place before packing and, in the finally
            // below, removed only after a pack has succeeded; after three failed attempts they
            // stay in place.
            lockUnlockDB(CreateDeleteSema4.Create);    // create a flag file so other users and TortaTra know not to access the db

            String vDBLocationFile = Path.Combine(Program.RegDataDirectory, "Tortatra.vdb4");

            // (db) - connection to DB which is being upgraded
            string sSQLConnString = String.Format("Data Source = {0};Pooling=true", vDBLocationFile);
            VistaDBConnection myDBConnection = new VistaDBConnection(sSQLConnString);

            // Create the VistaDB command object
            VistaDBCommand myDBCommand = myDBConnection.CreateCommand();

            int packAttempts = 0;
            bool opened = false;
            // Up to three attempts: success sets packAttempts to 3 to leave the loop, and each
            // failure increments it after a five-second pause.
            while (packAttempts < 3)
            {
                siLogger.LogMessage(String.Format("Try Pack [{0}]", packAttempts));

                try
                {

                    if (myDBConnection.State == ConnectionState.Open)
                    {
                        myDBConnection.Close();
                        myDBConnection.Dispose();
                    }

                    // Pools are cleared before each attempt so this process holds no pooled handle
                    // on the file PackDatabase works on.
                    VistaDBConnection.ClearAllPools();

                    // Set just before the blocking pack call so progress_Tick, on the UI thread,
                    // reports rising values while the worker waits.
                    tickerActive = true;    // for ticking the progress bar
                    
                    // A fresh DDA engine packs the file by path, so no connection from this method
                    // has to be open for it.
                    IVistaDBDDA vddaCompact = VistaDBEngine.Connections.OpenDDA();
                    vddaCompact.PackDatabase(vDBLocationFile, null, false, null);
                    result = true;
                    opened = true;
                    tickerActive = false;
                    packDBFailed = false;
                    packAttempts = 3;
                } // End try
                catch (VistaDBException vdbe)
                {
                    result = false;
                    if (vdbe.ErrorId != 336)    // not a packing read lock issue is same as get exclusive access
                    {
                        siLogger.LogException(String.Format("VistaDB Error [{0}]: Unable to pack the DB", vdbe.ErrorId), vdbe);
                    }
                    else
                    {
                        siLogger.LogException("Could not get exclusive access to database to enable packing.", vdbe);
                    }

                    // The failure is logged and not rethrown; only packDBFailed, result and the
                    // attempt count change before the pause.
                    packDBFailed = true;
                    packAttempts++;

                    System.Threading.Thread.Sleep(5000);    // 5 second pause may give tortatra main and service threads time to close connections
                } // End catch (VistaDBException vdbe)
                catch (Exception ex)
                {
                    packDBFailed = true;
                    result = false;
                    siLogger.LogException("Unable to pack the database: ", ex);
                    packAttempts++;

                    System.Threading.Thread.Sleep(5000);    // 5 second pause may give tortatra main and service threads time to close connections
                }   // End catch (Exception ex)
                finally
                {
                    // delete the file regardless
                    if (opened)
                    {
                        // opened is true only after a successful pack, so this removal runs once,
                        // on the attempt that succeeded.
                        tickerActive = false;
                        lockUnlockDB(CreateDeleteSema4.Delete);  
                    }
                } // End finally
                // Written on every pass, so after the loop maintSuccess holds the result of the
                // last attempt.
                maintSuccess = result;
            }

            return result;
        }

        #endregion Pack DB and update the cell format data

        #region tick progress bar during inverminate tasks
        /// <summary>
        /// gives movement to inverminate progress bars during long processes
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void progress_Tick(Object sender, EventArgs e)
        {
            // Runs once a second for the form's whole life. Worked example: three ticks during
            // packing report 3, 5 and 7, and the first tick after tickerActive clears resets the
            // count to 3.
            if (tickerActive)
            {
                // ReportProgress is skipped once a cancel is pending, but the count still
                // advances.
                if (!backgroundWorker1.CancellationPending)
                {
                    backgroundWorker1.ReportProgress(progressTickCount);
                }
                progressTickCount += 2;
            }
            else
            {
                progressTickCount = 3;
            }
        }
        #endregion tick progress bar during inverminate tasks

        #region clean up old files
        /// <summary>
        /// remove old files 
        /// </summary>
        private bool cleanup(string DBLocation)
        {
            // Ends as the result of the last stage that set it. Each stage logs its own failure,
            // and the outer catch covers errors in listing the folders, such as a missing Backups
            // folder.
            bool result = true;

            #region Old files

            try
            {              
                // Clean up backups > 14 days
                DirectoryInfo zipFilesDir = new DirectoryInfo(DBLocation + @"\Backups");
                FileInfo[] zipFiles = zipFilesDir.GetFiles("*.zip");

                DirectoryInfo imageFilesDir = new DirectoryInfo(DBLocation);
                FileInfo[] imageCapFiles = imageFilesDir.GetFiles("*Cap.jpg");
                FileInfo[] imageCapFilesPng = imageFilesDir.GetFiles("*Cap.png");

                FileInfo[] logFiles = imageFilesDir.GetFiles("*.log");
                FileInfo[] silFiles = imageFilesDir.GetFiles("*.sil");
                FileInfo[] logAndSilFiles = logFiles.Concat(silFiles).ToArray();

                Decimal totalFileCount = Convert.ToDecimal(zipFiles.Length + imageCapFiles.Length + imageCapFilesPng.Length);
                Decimal thisFileCount = new Decimal(0.00);
                int progressToReport = 0;
                try
                {
                    foreach (FileInfo fi in zipFiles)
                    {
                        progressToReport = Convert.ToInt32(Math.Truncate((thisFileCount / totalFileCount) * 100));
                        if (progressToReport > 2)
                        {
                            backgroundWorker1.ReportProgress(progressToReport);
                        }

                        // Compared with midnight today minus 14 days, by creation time; a zip made
                        // 15 days ago at noon is older and goes, and this covers database and log
                        // archives alike.
                        if (fi.CreationTime < DateTime.Today.AddDays(-14))
                        {
                            fi.Delete();
                        }
                    }

                    result = true;
                }
                catch (Exception ex)
                {
                    result = false;
                    siLogger.LogException("Unable to delete expired database backup zip files.", ex);
                }

                // The image stages run only if the zip stage succeeded; a failure in either image
                // stage is logged and leaves result unchanged.
                if (result)
                {
                    // delete all .jpg that are older than 7 days
                    try
                    {                        
                        foreach (FileInfo fileInfo in imageCapFiles)
                        {
                            progressToReport = Convert.ToInt32(Math.Truncate((thisFileCount / totalFileCount) * 100));
                            if (progressToReport > 2)
                            {
                                backgroundWorker1.ReportProgress(progressToReport);
                            }

                            // Capture images are kept for 7 days counted back from today's
                            // midnight, judged by creation time.
                            if (fileInfo.CreationTime < DateTime.Today.AddDays(-7))
                            {
                                fileInfo.Delete();
                            }
                        }
                        result = true;
                    }
                    catch (Exception exJPG)
                    {
                        siLogger.LogException("Unable to delete expired capture jpg files.", exJPG);
                    }
                }
                if (result)
                {
                    // delete all .png that are older than 7 days
                    try
                    {

                        foreach (FileInfo fileInfo in imageCapFilesPng)
                        {
                            progressToReport = Convert.ToInt32(Math.Truncate((thisFileCount / totalFileCount) * 100));
                            if (progressToReport > 2)
                            {
                                backgroundWorker1.ReportProgress(progressToReport);
                            }

                            if (fileInfo.CreationTime < DateTime.Today.AddDays(-7))
                            {
                                fileInfo.Delete();
                            }
                            result = true;
                        }
                    }
                    catch (Exception exPNG)
                    {
                        siLogger.LogException("Unable to delete expired capture png files.", exPNG);
                    }
                }
                               

                // Zip and archive and then delete the Log files //

                String path = DBLocation;

                siLogger.LogMessage("Archiving logs.");
                // The trailing backslash matters because the paths below are built by plain
                // concatenation, not Path.Combine.
                if (!path.EndsWith(@"\"))
                {
                    path += @"\";
                }

                if (!Directory.Exists(path + "Backups"))
                {
                    Directory.CreateDirectory(path + "Backups");
                }

                // Create the name of zip file we will create from the logs
                StringBuilder vsb = new StringBuilder();
                vsb.Append(path);
                // Log archives share the Backups folder with database zips, so the 14-day rule
                // above also removes them on later runs.
                vsb.Append(String.Format(@"Backups\Logs{0:yyyyMMddHHmmss}.zip", DateTime.Now));

                String zipFile = vsb.ToString();

                // Zip the logs into one file
                try
                {
                    using (nsoftware.IPWorksZip.Zip zippy = new Zip())
                    {
                        zippy.RuntimeLicense = zippLicenceCode;
                        zippy.ArchiveFile = zipFile;

                        zippy.RecurseSubdirectories = false;
                        // The wildcards pick up every .log and .sil file in the data folder
                        // whatever its age; only files older than 7 days are deleted afterwards,
                        // so a recent log can appear in the archives of several runs.
                        zippy.IncludeFiles(path + "*.log");
                        zippy.IncludeFiles(path + "*.sil");
                        zippy.Compress();
                    }

                    result = true;

                } // End try
                catch (nsoftware.IPWorksZip.IPWorksZipException ZIPe)
                {
                    result = false;
                    siLogger.LogException(String.Format("Zip error [{0}]. Unable to zip log files [{1}].", ZIPe.Code, zipFile), ZIPe);

                    if (ZIPe.Code == 111)   // File is in use 
                    {
                        backgroundWorker1.ReportProgress(0, WorkerAction.ZipFailed);
                    }
                } // End catch (nsoftware.IPWorksZip.IPWorksZipException ZIPe)
                catch (Exception ex)
                {
                    result = false;
                    siLogger.LogException("Unable to zipup log files.", ex);
                }
                              
                // Logs are deleted only after the archive was written; a zip failure leaves every
                // log in place and sets result false.
                if (result)
                {
                    // Delete the log files
                    siLogger.LogMessage("Archived logs to [{0}].", zipFile);
                    
                    try
                    {
                        // logAndSilFiles was listed at the start of the method, so files created
                        // since then are not considered here.
                        foreach (FileInfo fl in logAndSilFiles)
                        {
                            if (fl.Exists)
                            {                                
                                // A file older than 7 days is deleted; a newer one has its
                                // creation time set to now, so its age is counted again from this
                                // run.
                                if (fl.CreationTime < DateTime.Today.AddDays(-7))
                                {
                                    // A try per file lets one locked log fail to delete without
                                    // stopping the rest.
                                    try
                                    {
                                        siLogger.LogMessage(String.Format("Deleting file [{0}] created [{1}]", fl.Name, fl.CreationTime));
                                        fl.Delete();
                                    }
                                    catch (Exception FLdE)
                                    {
                                        siLogger.LogError("Unable to delete file [{0}] {1}", fl.Name, FLdE);
                                    }
                                }
                                else
                                {
                                    try
                                    {
                                        siLogger.LogMessage("Touched [{0}] creation date", fl.Name);
                                        fl.CreationTime = DateTime.Now;
                                    }
                                    catch (Exception FLcE)
                                    {
                                        siLogger.LogError("Unable to touch file [{0}] {1}", fl.Name, FLcE);
                                    }
                                }
                            }                            
                        } // End foreach log file
                    } // End try
                    catch (Exception exDell)
                    {
                        siLogger.LogException("Unable to delete old log files.", exDell);
                    }

                    
                } // End if(result == true)

            } // End try
            catch(Exception ex)
            {
                result = false;
                siLogger.LogException("Unable to delete expired database backup zip files.", ex);
            } // End catch

            #endregion Old files

            // ANDed rather than assigned, so cleanup can only turn maintSuccess from true to
            // false, never back to true.
            maintSuccess = maintSuccess && result;
            return result;
        }

        void zipBackups_OnProgress(object sender, nsoftware.IPWorksZip.ZipProgressEventArgs e)
        {
            backgroundWorker1.ReportProgress(e.PercentProcessed, false);
        }

        void zipBackups_OnEndFile(object sender, nsoftware.IPWorksZip.ZipEndFileEventArgs e)
        {
        }
        #endregion clean up old files

        #region Restore db
        private bool restoreDB(string DBLocation)
        {
            Boolean result = false;
            // The trailing backslash is added before DBLocation becomes the extraction folder.
            if (!DBLocation.EndsWith(@"\"))
            {
                DBLocation += @"\";
            }

            try
            {
                using (nsoftware.IPWorksZip.Zip zippy = new Zip())
                {
                    zippy.RuntimeLicense = zippLicenceCode;
 
                    zippy.ArchiveFile = backupDBPath;
                    zippy.ExtractToPath = DBLocation;
                    // The * pattern extracts every entry of the backup archive into the data
                    // folder.
                    zippy.Extract("*");

                    result = true;
                } // End using (nsoftware.IPWorksZip.Zip zippy = new nsoftware.IPWorksZip.Zip())
            } // End try
            catch (Exception ex)
            {
                result = false;
                siLogger.LogException(String.Format("Unable to unZip/Restore backup file [{0}].", backupDBPath), ex);
            }

            // restoreDB runs only when maintSuccess is already false, so the run stays marked as
            // failed whether or not the restore works.
            maintSuccess = maintSuccess && result;
            if (result)
            {
                siLogger.LogMessage("Backed up to {0}", backupDBPath);
            }

            return result;
        }
        #endregion Restore

        #region Delete Cell Format File
        /// <summary>
        /// Delete the Cell Format file to allow regeneration
        /// </summary>
        private bool deleteCellFormatFile(string DBLocation)
        {
            // Returns false only when the delete throws; a missing file counts as success and
            // leaves nothing to do.
            bool result = true;
            
            try
            {
                if (File.Exists(DBLocation + @"\CellFormats.dat"))
                {
                    try
                    {
                        File.Delete(DBLocation + @"\CellFormats.dat");
                    }
                    catch (Exception ex)
                    {
                        result = false;
                        siLogger.LogException(String.Format("Unable to delete cell format file at [{0}]", DBLocation), ex);
                    }
                }
            } // End try
            catch (Exception exC)
            {
                result = false;
                siLogger.LogException(String.Format("Unable to delete cell format file at [{0}]", DBLocation), exC);
            }   // End catch

            return result;
        }
        #endregion Delete Cell Format File

        #region Lock DB
        /// <summary>
        /// Create or delete the sema4 files which lock access to the DB
        /// </summary>
        private void lockUnlockDB(CreateDeleteSema4 ActionRequired)
        {
            // Every exception is swallowed with nothing logged; writeSemaphore logs its own write
            // failures separately.
            try
            {
                // Filled on first use and kept for later calls, including writeSemaphore.
                if (string.IsNullOrEmpty(sema4Dir))
                {
                    sema4Dir = Path.Combine(Program.RegDataDirectory, "Semaphores");
                }
                
                String doClose = Path.Combine(sema4Dir, "alertCloseDBConnections.sema4");
                String doMaint = Path.Combine(sema4Dir, "monthlyMaintenance.sema4");
                String doClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\app_offline.htm");
                String notClosingHTM = "";
                // Without an app directory the template path stays empty and the copy below is
                // skipped.
                if (!String.IsNullOrEmpty(Program.RegAppDirectory))
                {
                    notClosingHTM = Path.Combine(Program.RegAppDirectory, @"webserver\htdocs\aapp_offline.htm");
                }

                if (ActionRequired == CreateDeleteSema4.Create)
                {
                    // Give TortaTra time to shut down connections before presenting the webserver with a utility page
                    if (!String.IsNullOrEmpty(notClosingHTM) && File.Exists(notClosingHTM))
                    {
                        // Create copies the offline template into htdocs first, then writes both
                        // semaphores stamped with the current time.
                        File.Copy(notClosingHTM, doClosingHTM, true);
                    }

                    writeSemaphore("alertCloseDBConnections");
                    writeSemaphore("monthlyMaintenance");
            
                }
                // Delete removes the offline page and both semaphore files; .inUse files and
                // anything else in Semaphores are left alone.
                if (ActionRequired == CreateDeleteSema4.Delete)
                {
                    //delete the closing htm to see TortaTra again
                    if (!String.IsNullOrEmpty(doClosingHTM) && File.Exists(doClosingHTM))
                    {
                        File.Delete(doClosingHTM);
                    }
                    if (File.Exists(doMaint))
                    {
                        File.Delete(doMaint);
                    }
                    if (File.Exists(doClose))
                    {
                        File.Delete(doClose);
                    }
                }                
            } // End Try
            catch
            {
                // Do nothing, we have already turned the server off or on
            } // End Catch
        }

        private void writeSemaphore(string semaphoreName)
        {
            // sema4Dir must already be set by lockUnlockDB; the file is overwritten on each call
            // and holds one line with the current local time.
            string sFile = Path.Combine(sema4Dir, semaphoreName + ".sema4");

            try
            {
                using (StreamWriter sw = new StreamWriter(sFile, false))
                {
                    sw.WriteLine(DateTime.Now);
                    sw.Close();
                }
            } // End try
            catch (Exception ex)
            {
                siLogger.LogException(String.Format("Unable to write Semaphore file [{0}]:", sFile), ex);
            }// End catch          
        }
        #endregion Lock DB

        /// <summary>
        /// Fix index names in the db
        /// </summary>
        private void fixIndexNames()
        {
            // Opens the database non-exclusively through the DDA engine and rebuilds the indexes
            // of a fixed list of tables; errors in the rebuild go to the inner catch, and errors
            // opening the database go to the outer one.
            bool success = false;

            try
            {
                #region Open DB

                IVistaDBDDA vdbaInvoice = VistaDBEngine.Connections.OpenDDA();
                IVistaDBDatabase dbInvoice = vdbaInvoice.OpenDatabase(System.IO.Path.Combine(Program.RegDataDirectory, "TortaTra.vdb4"), VistaDBDatabaseOpenMode.NonexclusiveReadWrite, null);

                #endregion Open DB

                #region Fix PK names

                try
                {
                    // success is set true just before its own test, so the rebuild block always
                    // runs once the database has opened.
                    success = true;

                    if (success)
                    {
                        // 1. Create the New Schema
                        IVistaDBTableSchema vdbTableSchema;
                        IVistaDBIndexCollection vdbIndexes;
                        IVistaDBTable vdbTable;

                        #region Identify dupe indexes

                        List<TableIndex> indexList = new List<TableIndex>();
                        List<TableIndex> dupeList = new List<TableIndex>();

                        // Collects every regular index of every table, then finds names used more
                        // than once across the database; for example, a name used by two tables
                        // goes into dupeIndex once and puts both table entries into dupeList.
                        IVistaDBTableNameCollection vdbTableNames = dbInvoice.GetTableNames();

                        foreach (String tableName in vdbTableNames)
                        {
                            // Each table is opened and closed inside the loop, so at most one
                            // table from this scan is open at a time.
                            IVistaDBTable vdbTable2 = dbInvoice.OpenTable(tableName, true, false);
                            IVistaDBIndexCollection vdbIndexes2 = vdbTable2.RegularIndexes;
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes2)
                            {
                                TableIndex ti = new TableIndex();
                                ti.TableName = vdbTable2.Name;
                                ti.IndexName = vdbi.Name;
                                indexList.Add(ti);
                            }
                            vdbTable2.Close();
                        }

                        List<String> uniqueIndex = new List<string>();
                        List<String> dupeIndex = new List<string>();

                        for (int i = 0; i < indexList.Count; i++)
                        {
                            if (!uniqueIndex.Contains(indexList[i].IndexName))
                            {
                                uniqueIndex.Add(indexList[i].IndexName);
                            }
                            else
                            {
                                dupeIndex.Add(indexList[i].IndexName);
                            }
                        }

                        // Now we have list of dupes.
                        for (int i = 0; i < indexList.Count; i++)
                        {
                            foreach (String dup in dupeIndex)
                            {
                                if (dup == indexList[i].IndexName)
                                {
                                    dupeList.Add(indexList[i]);
                                }
                            }
                        }

                        #endregion Identify dupe indexes

                        #region Fix ClubEvents
                        // ClubEvents gets PK_ClubEvents only when it carries an index named
                        // PK_Invoices; IDX_EventID on EventID is dropped and recreated, or simply
                        // created, either way.
                        vdbTableSchema = dbInvoice.TableSchema("ClubEvents");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("ClubEvents", true, false);

                        // check for corruption in Invoices table
                        if (vdbIndexes["PK_Invoices"] != null)
                        {
                            vdbTable.DropIndex("PK_Invoices");
                            vdbTable.CreateIndex("PK_ClubEvents", "ID", true, true);
                        }

                        if (vdbIndexes["IDX_EventID"] != null)
                        {
                            vdbTable.DropIndex("IDX_EventID");
                            vdbTable.CreateIndex("IDX_EventID", "EventID", false, true);
                        }
                        else
                        {
                            vdbTable.CreateIndex("IDX_EventID", "EventID", false, true);
                        }

                        vdbTable.Close();

                        #endregion Fix ClubEvents

                        #region Fix Charges
                        // Invoices keeps its own names: PK_Invoices is recreated on ID if present,
                        // and IDX_InvoiceID on InvoiceID is dropped and recreated or created.
                        vdbTableSchema = dbInvoice.TableSchema("Invoices");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("Invoices", true, false);

                        // check for corruption in Invoices table
                        if (vdbIndexes["PK_Invoices"] != null)
                        {
                            vdbTable.DropIndex("PK_Invoices");
                            vdbTable.CreateIndex("PK_Invoices", "ID", true, true);
                        }
                        
                        if (vdbIndexes["IDX_InvoiceID"] != null)
                        {
                            vdbTable.DropIndex("IDX_InvoiceID");
                            vdbTable.CreateIndex("IDX_InvoiceID", "InvoiceID", false, true);
                        }
                        else
                        {
                            vdbTable.CreateIndex("IDX_InvoiceID", "InvoiceID", false, true);
                        }

                        vdbTable.Close();

                        #endregion Fix Charges

                        #region Fix CourseStudents
                        vdbTableSchema = dbInvoice.TableSchema("CourseStudents");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("CourseStudents", true, false);

                        // From here each table has every index dropped and only the listed ones
                        // created; the third argument is true only for the PK_ indexes.
                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_CourseStudents", "ID", true, true);
                        vdbTable.Close();

                        #endregion Fix CourseStudents

                        #region Fix Cultures
                        vdbTableSchema = dbInvoice.TableSchema("Cultures");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("Cultures", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_Cultures", "ID", true, true);
                        vdbTable.Close();

                        #endregion Fix Cultures

                        #region Fix CustomizeNames
                        vdbTableSchema = dbInvoice.TableSchema("CustomizeNames");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("CustomizeNames", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_CustomizeNames", "ID", true, true);
                        vdbTable.Close();

                        #endregion Fix CustomizeNames

                        #region Fix MinCharges
                        vdbTableSchema = dbInvoice.TableSchema("MinCharges");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("MinCharges", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_MinCharges", "ID", true, true);
                        vdbTable.Close();

                        #endregion Fix MinCharges

                        #region Fix PerPeriodCharge
                        vdbTableSchema = dbInvoice.TableSchema("PerPeriodCharge");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("PerPeriodCharge", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_PerPeriodCharge", "ID", true, true);
                        vdbTable.Close();

                        #endregion Fix PerPeriodCharge

                        #region Fix PaymentsMethods
                        vdbTableSchema = dbInvoice.TableSchema("PaymentMethods");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("PaymentMethods", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_PaymentMethods", "ID", true, true);
                        vdbTable.CreateIndex("UQ_PaymentMethods_Description", "Description", false, true);
                        vdbTable.CreateIndex("IDX_PaymentMethods_MethodNumber", "MethodNumber", false, true);
                        vdbTable.Close();

                        #endregion Fix PaymentsMethods

                        #region Fix acctAccounts
                        vdbTableSchema = dbInvoice.TableSchema("acctAccounts");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("acctAccounts", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_acctAccounts", "ID", true, true);
                        vdbTable.CreateIndex("IDX_acctAccounts_ACNumber", "ACNumber", false, true);
                        vdbTable.Close();

                        #endregion Fix acctAccounts

                        #region Fix BTable
                        vdbTableSchema = dbInvoice.TableSchema("BTable");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("BTable", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_BTable", "ID", true, true);
                        // BTable's Court and BookingDate indexes pass false for both flags, unlike
                        // the other secondary indexes created in this method.
                        vdbTable.CreateIndex("IDX_BTable_Court", "Court", false, false);
                        vdbTable.CreateIndex("IDX_BTable_BookingDate", "BookingDate", false, false);


                        vdbTable.Close();
                        #endregion Fix BTable

                        #region Fix ProSessionAccounting
                        vdbTableSchema = dbInvoice.TableSchema("ProSessionAccounting");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("ProSessionAccounting", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_ProSessionAccounting", "ID", true, true);
                        vdbTable.CreateIndex("IDX_ProSessionAccounting_ProSessionID", "ProSessionID", false, false);
                        vdbTable.CreateIndex("IDX_ProSessionAccounting_MemberNumber", "MemberNumber", false, false);


                        vdbTable.Close();
                        #endregion Fix ProSessionAccounting

                        #region Fix UnitsIncludedInCourse
                        vdbTableSchema = dbInvoice.TableSchema("UnitsIncludedInCourse");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("UnitsIncludedInCourse", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        vdbTable.CreateIndex("PK_UnitsIncludedInCourse", "ID", true, true);
                        vdbTable.Close();

                        #endregion Fix UnitsIncludedInCourse

                        #region Fix StockGroups
                        vdbTableSchema = dbInvoice.TableSchema("StockGroups");
                        vdbIndexes = vdbTableSchema.Indexes;
                        vdbTable = dbInvoice.OpenTable("StockGroups", true, false);

                        if (vdbIndexes.Count > 0)
                        {
                            foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                            {
                                vdbTable.DropIndex(vdbi.Name);
                            }
                        }

                        // StockGroups keys its primary index on GroupID, not ID.
                        vdbTable.CreateIndex("PK_StockGroups", "GroupID", true, true);
                        vdbTable.Close();
                        #endregion Fix StockGroups

                        #region Fix stock levels
                        List<String> groupList = new List<string>();
                        // Builds the names Group0 through Group20, 21 tables, each given a PK_
                        // index on ID; location names the current table so the log shows which one
                        // failed.
                        for (int i = 0; i < 21; i++)
                        {
                            groupList.Add(String.Format("Group{0}", i));
                        }


                        foreach (String g in groupList)
                        {
                            location = String.Format("Drop PK: {0}", g);
                            vdbTableSchema = dbInvoice.TableSchema(g);
                            vdbIndexes = vdbTableSchema.Indexes;
                            vdbTable = dbInvoice.OpenTable(g, true, false);

                            if (vdbIndexes.Count > 0)
                            {
                                foreach (IVistaDBIndexInformation vdbi in vdbIndexes)
                                {
                                    vdbTable.DropIndex(vdbi.Name);
                                }
                            }

                            vdbTable.CreateIndex(String.Format("PK_{0}", g), "ID", true, true);
                            vdbTable.Close();
                        }


                        #endregion Fix stock levels

                    }
                }
                catch (Exception exPK)
                {
                    siLogger.LogException("Unable to check db: ", exPK);
                }
                finally
                {

                    // Disposed in finally so the database is released even when a table step
                    // throws.
                    vdbaInvoice.Dispose();
                    dbInvoice.Dispose();
                }

                #endregion Fix PK names
            } // End try
            catch (Exception exPK1)
            {
                // Reached when OpenDDA or OpenDatabase fails, before the inner try is entered.
                siLogger.LogException("Unable to create dda: ", exPK1);
            }
        }

        /// <summary>
        /// Deletes duplicate records
        /// </summary>
        /// <param name="tableToCheck"></param>
        private void deleteDupes(CheckTableForDupes TableToCheck)
        {
            // The empty defaults remain only for an enum value outside the switch, which gives an
            // SQL string the first catch logs.
            String table = "";
            String column = "";

            switch (TableToCheck)
            {
                case CheckTableForDupes.acctAccounts:
                    table = "acctAccounts";
                    column = "ID";
                    break;
                case CheckTableForDupes.Members:
                    table = "Members";
                    column = "MemberID";
                    break;
                case CheckTableForDupes.Inventory:
                    table = "Inventory";
                    column = "ItemNumber";
                    break;
                case CheckTableForDupes.BTable:
                    table = "BTable";
                    column = "ID";
                    break;
                case CheckTableForDupes.SaleDetails:
                    table = "SaleDetails";
                    column = "ID";
                    break;
                case CheckTableForDupes.SalesSummary:
                    table = "SalesSummary";
                    column = "ID";
                    break;
                case CheckTableForDupes.Bookings:
                    table = "Bookings";
                    column = "ID";
                    break;
                default:
                    break;
            }


            List<Int32> dupeIndexList = new List<int>();

            VistaDB.Provider.VistaDBConnection.ClearAllPools();

            String vDBLocationFile = Path.Combine(Program.RegDataDirectory, "TortaTra.vdb4");

            // (db) - connection to DB which is being upgraded
            string sSQLConnString = String.Format("Data Source = {0};Pooling=true", vDBLocationFile);
            VistaDBConnection myDBConnection = new VistaDBConnection(sSQLConnString);

            VistaDBCommand myDBCommand = myDBConnection.CreateCommand();
            try
            {
                myDBConnection.Open();
                // Worked example for Members: SELECT MemberID, COUNT(MemberID) FROM Members GROUP
                // BY MemberID HAVING COUNT(MemberID) > 1 returns each repeated key once. Table and
                // column come only from the switch above.
                String sql = String.Format("SELECT {1}, COUNT({1}) FROM {0} GROUP BY {1} HAVING COUNT({1}) > 1", table, column);

                myDBCommand.CommandType = CommandType.Text;
                myDBCommand.CommandText = sql;

                using (VistaDBDataReader DataReader = myDBCommand.ExecuteReader())
                {
                    while (DataReader.Read())
                    {
                        // Only the key column is read; the count column is passed over by matching
                        // the field name, and NULL keys are ignored.
                        for (int i = 0; i < DataReader.FieldCount; i++)
                        {
                            String name = DataReader.GetName(i);

                            if (name == column)
                            {
                                if (!Convert.IsDBNull(DataReader.GetValue(i)))
                                {
                                    // The value is unboxed straight to Int32, so the key column
                                    // must hold 32-bit integers, or the cast throws into the catch
                                    // below.
                                    dupeIndexList.Add((Int32)DataReader.GetValue(i));
                                } // End if (!Convert.IsDBNull(DataReader.GetValue(i)))
                                break;
                            } // End if(name == "ID")

                        } // End for (int i = 0; i < DataReader.FieldCount; i++)
                    } // End while (DataReader.Read())
                } // End using (VistaDBDataReader DataReader = myDBCommand.ExecuteReader())
            } // End try
            catch (Exception ex)
            {
                // A read error is logged and the list keeps what was collected before it; if that
                // is nothing, the method returns before any exclusive open.
                siLogger.LogException("Unable to read table", ex);
            } // End catch
            finally
            {
                myDBConnection.Close();
                myDBCommand.Dispose();
                myDBConnection.Dispose();
            } // End finally

            // No repeated keys means the table is left untouched: no indexes dropped and no pack.
            if (dupeIndexList.Count < 1)
            {
                siLogger.LogMessage("No duplicate indexes [{0}] found in [{1}]", column, table);
                return;
            } // End if (result.Rows.Count > 0)

            siLogger.LogMessage("Dupe indexes [{0}] found in index [{1}] in table [{2}].", dupeIndexList.Count, column, table);

            #region Delete Dupes

            // Progress moves in fixed steps of 5, 10, 50 and 100 through this part, as it has no
            // row-based percentage.
            int progressToReport = 5;
            backgroundWorker1.ReportProgress(progressToReport);
            VistaDB.Provider.VistaDBConnection.ClearAllPools();


            #region Open database
            String sDBLocationFile = Path.Combine(Program.RegDataDirectory, "TortaTra.vdb4");

            IVistaDBDDA vddaPackDatabase = VistaDBEngine.Connections.OpenDDA();
            // Opened exclusively and outside the try below, so if another process still holds the
            // file the exception leaves deleteDupes and performMaintenance and ends DoWork with
            // that error.
            IVistaDBDatabase dbInvoicePackDB = vddaPackDatabase.OpenDatabase(sDBLocationFile, VistaDBDatabaseOpenMode.ExclusiveReadWrite, null);

            #endregion Open database

            try
            {
                #region Delete _SDD_TortaTra generated indexes to speed up deletion and pack process
                
                #region Get index names

                IVistaDBTableSchema tsBTable = dbInvoicePackDB.TableSchema(table);
                IVistaDBTable tBTable = dbInvoicePackDB.OpenTable(table, true, false);

                // Row count before any deletion, kept for the summary log line.
                long trows = tBTable.RowCount;


                backgroundWorker1.ReportProgress(progressToReport);

                IVistaDBIndexCollection indexCol;
                indexCol = tsBTable.Indexes;
                // Every index that is not a foreign-key constraint is dropped, the primary key
                // included, which is why the primary key and the extra indexes are checked and
                // recreated further down.
                foreach (IVistaDBIndexInformation ii in indexCol)
                {
                    if (!ii.FKConstraint)
                    {
                        tBTable.DropIndex(ii.Name);
                    }
                }
                #endregion Get index names

                #endregion Delete _SDD_TortaTra generated indexes to speed up deletion and pack process

                // The database is closed before PackDatabase is called with the file path.
                dbInvoicePackDB.Close();
                progressToReport = 10;
                backgroundWorker1.ReportProgress(progressToReport);

                #region Pack db
                // vDBLocationFile and sDBLocationFile hold the same path.
                vddaPackDatabase.PackDatabase(vDBLocationFile);
                #endregion Pack db
                
               
                #region Delete dupes 
                
                #region Open table               
                # region Open database
                dbInvoicePackDB = vddaPackDatabase.OpenDatabase(sDBLocationFile, VistaDBDatabaseOpenMode.ExclusiveReadWrite, null);

                #endregion Open database
                tBTable = dbInvoicePackDB.OpenTable(table, true, false);

                #endregion Open table

                #region Remove dupes

                progressToReport = 50;
                backgroundWorker1.ReportProgress(progressToReport);

                int removedRecords = 0;
                int rowCounted = 0;
                int lastID = 0;

                // Walks the whole table in stored order, keeping the first row for each key and
                // deleting later rows with the same key; Next is called only for kept rows,
                // relying on Delete to move the cursor on.
                tBTable.First();

                List<Int32> dupesCounter = new List<int>();

                // Example: keys 7, 9, 7, 12, 9 keep rows 1, 2 and 4, delete rows 3 and 5, and end
                // with lastID 12 and removedRecords 2.
                while (!tBTable.EndOfTable)
                {
                    rowCounted++;
                    // Every key is tracked here, not just those the GROUP BY query found;
                    // dupeIndexList only decides whether this part runs and supplies the logged
                    // count.
                    Int32 ID = Convert.ToInt32(tBTable.CurrentRow[column].Value);

                    if (ID > lastID)
                    {
                        lastID = ID;
                    }

                    if (dupesCounter.Contains(ID))
                    {
                        tBTable.Delete();

                        siLogger.LogMessage("Deleted row [{0}] for dupe [{1}]", rowCounted, ID);
                        removedRecords++;
                    }
                    else
                    {
                        dupesCounter.Add(ID);
                        tBTable.Next();
                    }
                }
                
                long newRowCount = tBTable.RowCount;


                dbInvoicePackDB.Close();
                siLogger.LogMessage("Deleted [{0}] rows from initial row count of [{1}]. [{2}] remain", removedRecords, trows, newRowCount);
                #endregion Remove dupes
                #endregion Delete dupes

                #region Verify/Fix table schema

                #region Check identity
                dbInvoicePackDB = vddaPackDatabase.OpenDatabase(sDBLocationFile, VistaDBDatabaseOpenMode.ExclusiveReadWrite, null);
                tBTable = dbInvoicePackDB.OpenTable(table, true, false);
                tsBTable = dbInvoicePackDB.TableSchema(table);
                IVistaDBIdentityCollection identities = tsBTable.Identities;
                // If the table has no identity, one is created on the key column, seeded at the
                // highest key plus one with step 1; with lastID 12 the seed is 13.
                if (identities.Count < 1)
                {
                    lastID++;
                    tBTable.CreateIdentity(column, lastID.ToString(), "1");
                }
                #endregion Check identity

                #region Verify index
                // Check that we have the indexes that were deleted

                indexCol = tsBTable.Indexes;
                bool isPK = false;
                foreach (IVistaDBIndexInformation ifo in indexCol)
                {
                    // Only an index named exactly PK_ plus the table name counts; every non-FK
                    // index was dropped above, so one of that name is not expected here and the
                    // key is recreated.
                    if (ifo.Name == String.Format("PK_{0}", table))
                    {
                        isPK = true;
                    }                 
                }

                // Create primary key if it doesn't exists
                if (!isPK)
                {
                    tBTable.CreateIndex(String.Format("PK_{0}", table), column, true, true);
                }

                // Unique indexes are restored for acctAccounts on ACNumber and Members on
                // MembNumber; each sits in its own try, so a failure is logged without stopping
                // the method.
                if (table == "acctAccounts")
                {
                    try
                    {
                        tBTable.CreateIndex(String.Format("UN_{0}", table), "ACNumber", false, true);
                    }
                    catch (Exception ex)
                    {
                        siLogger.LogException(String.Format("Cannot create index [UN_{0}]", table), ex);
                    }
                }

                if (table == "Members")
                {
                    try
                    {
                        tBTable.CreateIndex(String.Format("IDX_{0}_MembNumber", table), "MembNumber", false, true);

                    }
                    catch (Exception ex)
                    {
                        siLogger.LogException(String.Format("Cannot create index [IDX_{0}]", table), ex);
                    }
                }
                #endregion Verify index

                #endregion Verify/Fix table schema

                backgroundWorker1.ReportProgress(100);
            } // End try
            catch (Exception ex)
            {
                siLogger.LogException("WARNING: Fix for indexes failed: ", ex);
            } // End catch
            finally
            {
                // Closed in finally whatever happened, and ClearAllPools drops pooled provider
                // connections before the next table's call.
                if (dbInvoicePackDB != null)
                {
                    dbInvoicePackDB.Close();
                }

                VistaDB.Provider.VistaDBConnection.ClearAllPools();
            }

            #endregion Delete Dupes
        }

        /// <summary>
        /// Starts/Stops services
        /// </summary>
        /// <param name="startORstop"></param>
        private void startStopServices(StartStopServices startORstop)
        {
            try
            {
                // Four controllers are created up front, but only those whose names appear in
                // GetServices are used, so a service not installed on this machine is skipped
                // rather than queried.
                ServiceController scWeb = new ServiceController("AbyssWebServer");
                ServiceController scMCl = new ServiceController("MCService");
                ServiceController scWCF = new ServiceController("MCWCFService");
                ServiceController scMobile = new ServiceController("MCMService");

                // Stop waits up to 60 seconds per service; Start returns without waiting.
                TimeSpan timeout = TimeSpan.FromMilliseconds(60000);

                List<ServiceController> pList = new List<ServiceController>();
                ServiceController[] services = ServiceController.GetServices();

                foreach (ServiceController sc in services)
                {
                    if (sc.ServiceName == "AbyssWebServer")
                    {
                        pList.Add(scWeb);
                    }

                    if (sc.ServiceName == "MCService")
                    {
                        pList.Add(scMCl);
                    }

                    if (sc.ServiceName == "MCWCFService")
                    {
                        pList.Add(scWCF);
                    }

                    if (sc.ServiceName == "MCMService")
                    {
                        pList.Add(scMobile);
                    }
                }


                // Each service is handled in its own try, so one that throws, a WaitForStatus
                // timeout included, is logged and the rest are still processed.
                foreach (ServiceController sc in pList)
                {
                    String serviceName = sc.ServiceName;

                    try
                    {
                        siLogger.LogMessage(String.Format("Service name : [{0}] Status [{1}]", sc.ServiceName, sc.Status.ToString()));
                        // Start skips services already running, and Stop skips those already
                        // stopped.
                        if (startORstop == StartStopServices.Start)
                        {
                            if (sc.Status != ServiceControllerStatus.Running)
                            {
                                sc.Start();
                            }
                        }
                        else
                        {
                            if (sc.Status != ServiceControllerStatus.Stopped)
                            {
                                sc.Stop();
                                sc.WaitForStatus(ServiceControllerStatus.Stopped, timeout);
                                if (sc.Status != ServiceControllerStatus.Stopped)
                                {
                                    siLogger.LogWarning(String.Format("Service [{0}] failed to respond to stop.", serviceName));
                                }
                                else
                                {
                                    siLogger.LogMessage(String.Format("Service [{0}] has stopped.", serviceName));
                                }
                            }
                        }
                    }
                    catch (Exception ex)
                    {
                        siLogger.LogException(String.Format("[{0}] Unable to start or stop service.", serviceName), ex);
                    }
                }
            }
            catch (Exception exssa)
            {
                siLogger.LogException("Unable to ascertain services running.", exssa);
            }
        }
        #endregion Doing the work

        #endregion Private Methods

        #region Windows Form Designer generated code

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // components is the container InitializeComponent passes to barManager1 and
            // defaultLookAndFeel1, so disposing it releases them with the form.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Required method for Designer support
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
            this.ceBackup = new DevExpress.XtraEditors.CheckEdit();
            this.ceCeckDatabase = new DevExpress.XtraEditors.CheckEdit();
            this.cePackDB = new DevExpress.XtraEditors.CheckEdit();
            this.ceRestoreDB = new DevExpress.XtraEditors.CheckEdit();
            this.btnCancel = new DevExpress.XtraEditors.SimpleButton();
            this.lblClosingInSeconds = new DevExpress.XtraEditors.LabelControl();
            this.ceCleanup = new DevExpress.XtraEditors.CheckEdit();
            this.backgroundWorker1 = new System.ComponentModel.BackgroundWorker();
            this.barManager1 = new DevExpress.XtraBars.BarManager(this.components);
            this.bar3 = new DevExpress.XtraBars.Bar();
            this.barStaticItemNowProcessing = new DevExpress.XtraBars.BarStaticItem();
            this.barEditItemProgressBar = new DevExpress.XtraBars.BarEditItem();
            this.repositoryItemProgressBar1 = new DevExpress.XtraEditors.Repository.RepositoryItemProgressBar();
            this.barEditItemProgressBarMarquee = new DevExpress.XtraBars.BarEditItem();
            this.repositoryItemMarqueeProgressBar1 = new DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar();
            this.barDockControlTop = new DevExpress.XtraBars.BarDockControl();
            this.barDockControlBottom = new DevExpress.XtraBars.BarDockControl();
            this.barDockControlLeft = new DevExpress.XtraBars.BarDockControl();
            this.barDockControlRight = new DevExpress.XtraBars.BarDockControl();
            this.lblDBinUse = new DevExpress.XtraEditors.LabelControl();
            this.lblErrorMessage = new DevExpress.XtraEditors.LabelControl();
            this.ceRefreshCellDisplayData = new DevExpress.XtraEditors.CheckEdit();
            this.defaultLookAndFeel1 = new DevExpress.LookAndFeel.DefaultLookAndFeel(this.components);
            ((System.ComponentModel.ISupportInitialize)(this.ceBackup.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceCeckDatabase.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cePackDB.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceRestoreDB.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceCleanup.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.barManager1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.repositoryItemProgressBar1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.repositoryItemMarqueeProgressBar1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceRefreshCellDisplayData.Properties)).BeginInit();
            this.SuspendLayout();
            // 
            // ceBackup
            // 
            this.ceBackup.Location = new System.Drawing.Point(30, 58);
            this.ceBackup.Name = "ceBackup";
            this.ceBackup.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.ceBackup.Properties.Appearance.Options.UseFont = true;
            this.ceBackup.Properties.Caption = "Backup database";
            this.ceBackup.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined;
            this.ceBackup.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.ceBackup.Properties.PictureChecked = global::NorvaVo.Properties.Resources.tick;
            this.ceBackup.Properties.PictureGrayed = global::NorvaVo.Properties.Resources.cross;
            this.ceBackup.Properties.PictureUnchecked = global::NorvaVo.Properties.Resources.cross;
            this.ceBackup.Properties.ReadOnly = true;
            this.ceBackup.Size = new System.Drawing.Size(408, 20);
            this.ceBackup.TabIndex = 1;
            // 
            // ceCeckDatabase
            // 
            this.ceCeckDatabase.Location = new System.Drawing.Point(30, 84);
            this.ceCeckDatabase.Name = "ceCeckDatabase";
            this.ceCeckDatabase.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.ceCeckDatabase.Properties.Appearance.Options.UseFont = true;
            this.ceCeckDatabase.Properties.Caption = "Check Database for Errors";
            this.ceCeckDatabase.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined;
            this.ceCeckDatabase.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.ceCeckDatabase.Properties.PictureChecked = global::NorvaVo.Properties.Resources.tick;
            this.ceCeckDatabase.Properties.PictureGrayed = global::NorvaVo.Properties.Resources.cross;
            this.ceCeckDatabase.Properties.PictureUnchecked = global::NorvaVo.Properties.Resources.cross;
            this.ceCeckDatabase.Properties.ReadOnly = true;
            this.ceCeckDatabase.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.ceCeckDatabase.Size = new System.Drawing.Size(408, 20);
            this.ceCeckDatabase.TabIndex = 2;
            // 
            // cePackDB
            // 
            this.cePackDB.Location = new System.Drawing.Point(30, 110);
            this.cePackDB.Name = "cePackDB";
            this.cePackDB.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.cePackDB.Properties.Appearance.Options.UseFont = true;
            this.cePackDB.Properties.Caption = "Pack Database";
            this.cePackDB.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined;
            this.cePackDB.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.cePackDB.Properties.PictureChecked = global::NorvaVo.Properties.Resources.tick;
            this.cePackDB.Properties.PictureGrayed = global::NorvaVo.Properties.Resources.cross;
            this.cePackDB.Properties.PictureUnchecked = global::NorvaVo.Properties.Resources.cross;
            this.cePackDB.Properties.ReadOnly = true;
            this.cePackDB.Size = new System.Drawing.Size(408, 20);
            this.cePackDB.TabIndex = 3;
            // 
            // ceRestoreDB
            // 
            this.ceRestoreDB.Location = new System.Drawing.Point(30, 188);
            this.ceRestoreDB.Name = "ceRestoreDB";
            this.ceRestoreDB.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.ceRestoreDB.Properties.Appearance.Options.UseFont = true;
            this.ceRestoreDB.Properties.Caption = "Restore Database";
            this.ceRestoreDB.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined;
            this.ceRestoreDB.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.ceRestoreDB.Properties.PictureChecked = global::NorvaVo.Properties.Resources.tick;
            this.ceRestoreDB.Properties.PictureGrayed = global::NorvaVo.Properties.Resources.cross;
            this.ceRestoreDB.Properties.PictureUnchecked = global::NorvaVo.Properties.Resources.cross;
            this.ceRestoreDB.Properties.ReadOnly = true;
            this.ceRestoreDB.Size = new System.Drawing.Size(408, 20);
            this.ceRestoreDB.TabIndex = 4;
            // 
            // btnCancel
            // 
            this.btnCancel.Appearance.BackColor = System.Drawing.Color.Red;
            this.btnCancel.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.btnCancel.Appearance.ForeColor = System.Drawing.Color.White;
            this.btnCancel.Appearance.Options.UseBackColor = true;
            this.btnCancel.Appearance.Options.UseFont = true;
            this.btnCancel.Appearance.Options.UseForeColor = true;
            this.btnCancel.Appearance.Options.UseTextOptions = true;
            this.btnCancel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D;
            this.btnCancel.Location = new System.Drawing.Point(363, 289);
            this.btnCancel.LookAndFeel.UseDefaultLookAndFeel = false;
            this.btnCancel.LookAndFeel.UseWindowsXPTheme = true;
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new System.Drawing.Size(75, 43);
            this.btnCancel.TabIndex = 5;
            this.btnCancel.Text = "Cancel";
            this.btnCancel.Click += new System.EventHandler(this.btnCancel_Click);
            // 
            // lblClosingInSeconds
            // 
            this.lblClosingInSeconds.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.lblClosingInSeconds.Location = new System.Drawing.Point(32, 319);
            this.lblClosingInSeconds.Name = "lblClosingInSeconds";
            this.lblClosingInSeconds.Size = new System.Drawing.Size(134, 13);
            this.lblClosingInSeconds.TabIndex = 6;
            this.lblClosingInSeconds.Text = "This window will close in";
            // 
            // ceCleanup
            // 
            this.ceCleanup.Location = new System.Drawing.Point(30, 136);
            this.ceCleanup.Name = "ceCleanup";
            this.ceCleanup.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.ceCleanup.Properties.Appearance.Options.UseFont = true;
            this.ceCleanup.Properties.Caption = "Cleanup old files";
            this.ceCleanup.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined;
            this.ceCleanup.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.ceCleanup.Properties.PictureChecked = global::NorvaVo.Properties.Resources.tick;
            this.ceCleanup.Properties.PictureGrayed = global::NorvaVo.Properties.Resources.cross;
            this.ceCleanup.Properties.PictureUnchecked = global::NorvaVo.Properties.Resources.cross;
            this.ceCleanup.Properties.ReadOnly = true;
            this.ceCleanup.Size = new System.Drawing.Size(408, 20);
            this.ceCleanup.TabIndex = 7;
            // 
            // backgroundWorker1
            // 
            this.backgroundWorker1.WorkerReportsProgress = true;
            this.backgroundWorker1.WorkerSupportsCancellation = true;
            this.backgroundWorker1.DoWork += new System.ComponentModel.DoWorkEventHandler(this.backgroundWorker1_DoWork);
            this.backgroundWorker1.ProgressChanged += new System.ComponentModel.ProgressChangedEventHandler(this.backgroundWorker1_ProgressChanged);
            this.backgroundWorker1.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.backgroundWorker1_RunWorkerCompleted);
            // 
            // barManager1
            // 
            this.barManager1.Bars.AddRange(new DevExpress.XtraBars.Bar[] {
            this.bar3});
            this.barManager1.DockControls.Add(this.barDockControlTop);
            this.barManager1.DockControls.Add(this.barDockControlBottom);
            this.barManager1.DockControls.Add(this.barDockControlLeft);
            this.barManager1.DockControls.Add(this.barDockControlRight);
            this.barManager1.Form = this;
            this.barManager1.Items.AddRange(new DevExpress.XtraBars.BarItem[] {
            this.barStaticItemNowProcessing,
            this.barEditItemProgressBar,
            this.barEditItemProgressBarMarquee});
            this.barManager1.MaxItemId = 3;
            this.barManager1.RepositoryItems.AddRange(new DevExpress.XtraEditors.Repository.RepositoryItem[] {
            this.repositoryItemProgressBar1,
            this.repositoryItemMarqueeProgressBar1});
            this.barManager1.StatusBar = this.bar3;
            // 
            // bar3
            // 
            this.bar3.BarAppearance.Normal.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.bar3.BarAppearance.Normal.Options.UseFont = true;
            this.bar3.BarName = "Status bar";
            this.bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom;
            this.bar3.DockCol = 0;
            this.bar3.DockRow = 0;
            this.bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom;
            this.bar3.LinksPersistInfo.AddRange(new DevExpress.XtraBars.LinkPersistInfo[] {
            new DevExpress.XtraBars.LinkPersistInfo(this.barStaticItemNowProcessing),
            new DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, this.barEditItemProgressBar, "", false, true, true, 281),
            new DevExpress.XtraBars.LinkPersistInfo(this.barEditItemProgressBarMarquee)});
            this.bar3.OptionsBar.AllowQuickCustomization = false;
            this.bar3.OptionsBar.DrawDragBorder = false;
            this.bar3.OptionsBar.UseWholeRow = true;
            this.bar3.Text = "Status bar";
            // 
            // barStaticItemNowProcessing
            // 
            this.barStaticItemNowProcessing.Caption = "Now Processing ...";
            this.barStaticItemNowProcessing.Id = 0;
            this.barStaticItemNowProcessing.Name = "barStaticItemNowProcessing";
            this.barStaticItemNowProcessing.TextAlignment = System.Drawing.StringAlignment.Near;
            // 
            // barEditItemProgressBar
            // 
            this.barEditItemProgressBar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right;
            this.barEditItemProgressBar.Caption = "barEditItem1";
            this.barEditItemProgressBar.Edit = this.repositoryItemProgressBar1;
            this.barEditItemProgressBar.EditHeight = 20;
            this.barEditItemProgressBar.Id = 1;
            this.barEditItemProgressBar.Name = "barEditItemProgressBar";
            // 
            // repositoryItemProgressBar1
            // 
            this.repositoryItemProgressBar1.LookAndFeel.UseDefaultLookAndFeel = false;
            this.repositoryItemProgressBar1.LookAndFeel.UseWindowsXPTheme = true;
            this.repositoryItemProgressBar1.Name = "repositoryItemProgressBar1";
            this.repositoryItemProgressBar1.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken;
            // 
            // barEditItemProgressBarMarquee
            // 
            this.barEditItemProgressBarMarquee.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right;
            this.barEditItemProgressBarMarquee.Caption = "barEditItem1";
            this.barEditItemProgressBarMarquee.Edit = this.repositoryItemMarqueeProgressBar1;
            this.barEditItemProgressBarMarquee.Id = 2;
            this.barEditItemProgressBarMarquee.Name = "barEditItemProgressBarMarquee";
            // 
            // repositoryItemMarqueeProgressBar1
            // 
            this.repositoryItemMarqueeProgressBar1.LookAndFeel.UseDefaultLookAndFeel = false;
            this.repositoryItemMarqueeProgressBar1.LookAndFeel.UseWindowsXPTheme = true;
            this.repositoryItemMarqueeProgressBar1.Name = "repositoryItemMarqueeProgressBar1";
            this.repositoryItemMarqueeProgressBar1.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken;
            // 
            // barDockControlTop
            // 
            this.barDockControlTop.CausesValidation = false;
            this.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top;
            this.barDockControlTop.Location = new System.Drawing.Point(0, 0);
            this.barDockControlTop.Size = new System.Drawing.Size(478, 0);
            // 
            // barDockControlBottom
            // 
            this.barDockControlBottom.CausesValidation = false;
            this.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.barDockControlBottom.Location = new System.Drawing.Point(0, 386);
            this.barDockControlBottom.Size = new System.Drawing.Size(478, 25);
            // 
            // barDockControlLeft
            // 
            this.barDockControlLeft.CausesValidation = false;
            this.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left;
            this.barDockControlLeft.Location = new System.Drawing.Point(0, 0);
            this.barDockControlLeft.Size = new System.Drawing.Size(0, 386);
            // 
            // barDockControlRight
            // 
            this.barDockControlRight.CausesValidation = false;
            this.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right;
            this.barDockControlRight.Location = new System.Drawing.Point(478, 0);
            this.barDockControlRight.Size = new System.Drawing.Size(0, 386);
            // 
            // lblDBinUse
            // 
            this.lblDBinUse.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.lblDBinUse.Location = new System.Drawing.Point(32, 12);
            this.lblDBinUse.Name = "lblDBinUse";
            this.lblDBinUse.Size = new System.Drawing.Size(84, 13);
            this.lblDBinUse.TabIndex = 9;
            this.lblDBinUse.Text = "Using which DB";
            // 
            // lblErrorMessage
            // 
            this.lblErrorMessage.Appearance.Font = new System.Drawing.Font("Tahoma", 10F, System.Drawing.FontStyle.Bold);
            this.lblErrorMessage.Appearance.ForeColor = System.Drawing.Color.Red;
            this.lblErrorMessage.Location = new System.Drawing.Point(32, 214);
            this.lblErrorMessage.LookAndFeel.UseDefaultLookAndFeel = false;
            this.lblErrorMessage.LookAndFeel.UseWindowsXPTheme = true;
            this.lblErrorMessage.Name = "lblErrorMessage";
            this.lblErrorMessage.Size = new System.Drawing.Size(108, 16);
            this.lblErrorMessage.TabIndex = 10;
            this.lblErrorMessage.Text = "Unable to use db";
            // 
            // ceRefreshCellDisplayData
            // 
            this.ceRefreshCellDisplayData.Location = new System.Drawing.Point(30, 162);
            this.ceRefreshCellDisplayData.Name = "ceRefreshCellDisplayData";
            this.ceRefreshCellDisplayData.Properties.Appearance.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Bold);
            this.ceRefreshCellDisplayData.Properties.Appearance.Options.UseFont = true;
            this.ceRefreshCellDisplayData.Properties.Caption = "Refresh Cell Display Data";
            this.ceRefreshCellDisplayData.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined;
            this.ceRefreshCellDisplayData.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.ceRefreshCellDisplayData.Properties.PictureChecked = global::NorvaVo.Properties.Resources.tick;
            this.ceRefreshCellDisplayData.Properties.PictureGrayed = global::NorvaVo.Properties.Resources.cross;
            this.ceRefreshCellDisplayData.Properties.PictureUnchecked = global::NorvaVo.Properties.Resources.cross;
            this.ceRefreshCellDisplayData.Properties.ReadOnly = true;
            this.ceRefreshCellDisplayData.Size = new System.Drawing.Size(408, 20);
            this.ceRefreshCellDisplayData.TabIndex = 11;
            this.ceRefreshCellDisplayData.Visible = false;
            // 
            // MainForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(478, 411);
            this.Controls.Add(this.ceRefreshCellDisplayData);
            this.Controls.Add(this.lblErrorMessage);
            this.Controls.Add(this.lblDBinUse);
            this.Controls.Add(this.ceCleanup);
            this.Controls.Add(this.lblClosingInSeconds);
            this.Controls.Add(this.btnCancel);
            this.Controls.Add(this.ceRestoreDB);
            this.Controls.Add(this.cePackDB);
            this.Controls.Add(this.ceCeckDatabase);
            this.Controls.Add(this.ceBackup);
            this.Controls.Add(this.barDockControlLeft);
            this.Controls.Add(this.barDockControlRight);
            this.Controls.Add(this.barDockControlBottom);
            this.Controls.Add(this.barDockControlTop);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.LookAndFeel.SkinName = "Glass Oceans";
            this.Name = "MainForm";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "TortaTra Maintenance";
            this.TopMost = true;
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.MainForm_FormClosing);
            ((System.ComponentModel.ISupportInitialize)(this.ceBackup.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceCeckDatabase.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cePackDB.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceRestoreDB.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceCleanup.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.barManager1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.repositoryItemProgressBar1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.repositoryItemMarqueeProgressBar1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ceRefreshCellDisplayData.Properties)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion Windows Form Designer generated code
    }
}
