/*
 * Finds a running instance of one of two desktop programs by its main window title, then either
 * brings that window to the front or sends it a string through MessageHelper. The enum picks a
 * title prefix, which is matched case-insensitively against process main window titles, and the
 * first match's handle is passed to MessageHelper. Any exception is swallowed and reported as
 * false.
 */
using System;
using System.Diagnostics;

namespace IPC
{
    public class IPCMessages
    {
        public enum PROGRAM
        {
            RECALC,
            REVENT
        };

        private static int GetRunningInstanceWindowHandle(PROGRAM program)
        {
            string windowsName = null;
            switch (program)
            {
                case PROGRAM.RECALC:
                    windowsName = "REcalc - Ver.";
                    break;
                case PROGRAM.REVENT:
                    windowsName = "REvent - Ver.";
                    break;
            }
            return GetRunningInstanceWindowHandle(windowsName, true);
        }

        /// <summary>
        /// Returns 0 when no window matches.
        /// </summary>
        private static int GetRunningInstanceWindowHandle(string windowName, bool onlyInitialPart)
        {
            MessageHelper msgHelper = new MessageHelper();
            int windowHandle = 0;
            // A prefix match needs a process scan, because the exact-name lookup in getWindowId
            // cannot match a title such as "REcalc - Ver." plus a version suffix.
            if (onlyInitialPart)
            {
                IntPtr myHandle = IntPtr.Zero;

                Process[] ps = Process.GetProcesses();
                foreach (Process p in ps)
                {
                    if (p.MainWindowTitle.StartsWith(windowName, StringComparison.InvariantCultureIgnoreCase))
                    {
                        myHandle = p.MainWindowHandle;
                        windowHandle = myHandle.ToInt32();
                        break;
                    }
                }
            }
            else windowHandle = msgHelper.getWindowId(null, windowName);
            msgHelper = null;
            return windowHandle;
        }

        public static bool BringRunningInstanceToFront(PROGRAM program)
        {
            bool bFound = false;
            try
            {
                MessageHelper msgHelper = new MessageHelper();
                // A handle of 0 from a missing instance goes straight to bringAppToFront, so its
                // return value decides the result.
                bFound = msgHelper.bringAppToFront(GetRunningInstanceWindowHandle(program));
                msgHelper = null;
            }
            catch
            {
            }
            return bFound;
        }

        /// <summary>
        /// Starts at -1 and keeps its previous value if an exception occurs before the send
        /// returns.
        /// </summary>
        public static int lastResult = -1;
        public static string splitString = "@@@---|||";

        public static bool SendMessageToRunningInstance(PROGRAM program, string messageString)
        {
            bool bFound = false;
            try
            {
                MessageHelper msgHelper = new MessageHelper();
                lastResult = msgHelper.sendWindowsStringMessage(GetRunningInstanceWindowHandle(program), 0, messageString);
                // A nonzero reply from the receiving window counts as delivered.
                if (lastResult != 0)
                    bFound = true;
                else
                    bFound = false;
                msgHelper = null;
            }
            catch
            {
            }
            return bFound;

        }
    }
}
