/*
 * Records the working-set memory of the first "ArtOfTest.Runner" process, in megabytes, as a coded
 * test step, then pauses one second. Each reading is appended as a timestamped line to a text file
 * under a static write lock.
 */
using System;
using ArtOfTest.WebAii.Controls;
using ArtOfTest.WebAii.Controls.HtmlControls;
using ArtOfTest.WebAii.Design;
using ArtOfTest.WebAii.Design.Execution;
using ArtOfTest.WebAii.Win32;
using ArtOfTest.WebAii.Win32.Dialogs;
using ArtOfTest.Common.UnitTesting;
using ArtOfTest.WebAii.Core;
using ArtOfTest.WebAii.ObjectModel;
using ArtOfTest.WebAii.Silverlight;
using ArtOfTest.WebAii.Silverlight.UI;
using ArtOfTest.WebAii.TestTemplates;
using Microsoft.VisualStudio.TestTools.UnitTesting;
using System.Collections.Concurrent;
using ArtOfTest.WebAii.Controls.Extensions;
using Telerik.TestingFramework.Controls.KendoUI;
using Telerik.TestingFramework.Controls.KendoUI.Dataviz;
using Telerik.TestingFramework.Controls.KendoUI.Navigation;

using ArtOfTest.WebAii.Extensions.WebAii;
using System.Diagnostics;
using System.Threading;
using System.IO;


namespace TestProject2
{
    public class MainMemoryTest : BaseWebAiiTest {

        /// <summary>
        /// Static, so every instance and thread serializes appends to the one log file.
        /// </summary>
        private static ReaderWriterLockSlim _readWriteLock = new ReaderWriterLockSlim();


        

        private Pages _pages = null;
        public Pages Pages {
          get {
            // Lazy init
            if(_pages == null) {
              // Built once from the current Manager and reused afterward.
              _pages = new Pages(Manager.Current);
            }
            
            return _pages;
          }
        }

        [CodedStep(@"Check used memory")]
        public void MainTest_CheckMemory()
        {
            Process[] processes = Process.GetProcessesByName("ArtOfTest.Runner");
            // An empty array, when no such process runs, makes this index throw.
            Process process = processes[0];
            // Refresh so WorkingSet64 reports current usage, not a cached reading.
            process.Refresh();
            // Two integer divisions turn bytes into whole megabytes, e.g. 157286400 becomes 150.
            LogMessageToFile((process.WorkingSet64/1024/1024).ToString());
            Array.ForEach(processes, p => p.Dispose());
            Thread.Sleep(1000);
        }
        public static void LogMessageToFile(String msg)
        {
            _readWriteLock.EnterWriteLock();
            try
            {
                using (StreamWriter sw = File.AppendText(@"c:\temp\memoryTest.txt"))
                {
                    string logMessage = String.Format("{0}: {1}", System.DateTime.Now, msg);
                    sw.WriteLine(logMessage);
                }
            }
            finally
            {
                // In finally, so an I/O failure cannot leave the lock held and block later
                // writers.
                _readWriteLock.ExitWriteLock();
            }
        }
    }
}
