/*
 * Holds the application-wide static state: file system paths, the logger, the terminal INI file
 * and the progress dialog. Initialize must run before the INI file and progress dialog are used.
 * It installs a null logger, computes the paths, creates the log directory when the Temp directory
 * exists, then replaces the null logger with a file logger and loads terminal.ini. Any exception
 * is written to whichever logger is current, and Initialized stays false. Dispose releases the
 * dialog and the logger and sets both fields to null.
 */
using System;
using System.IO;

using Obretor.Net.Tools.SDK;
using Obretor.Net.Tools.SDK.Core;
using Obretor.Net.Tools.SDK.Core.Configuration;
using Obretor.Net.Tools.SDK.Core.Logging;
using Obretor.Net.Tools.SDK.WinControls.GenericDialogs;

using ExpoExcel.My;
using Microsoft.VisualBasic.CompilerServices;

namespace ExpoExcel
{
    /// <summary>
    /// Rappresenta il modulo principale dell'applicazione. Le funzionalità esposte da questo modulo
    /// sono di interesse per tutti gli altri moduli dell'applicazione.
    /// </summary>
    internal abstract class MyApp
    {
        #region Costanti

        public const string APPLICATION_TITLE = "Expo Excel";

        #endregion Costanti

        #region Percorsi di sistema

        private static string _TerminalIniFilePath;
        public static string TerminalIniFilePath { get { return _TerminalIniFilePath; } }

        private static string _AvesTempDirPath = "";
        public static string AvesTempDirPath { get { return _AvesTempDirPath; } }

        private static string _LogsDirPath = "";

        private static string _AppWorkingDirectoryPath = null;
        /// <summary>
        /// Ottiene la directory di lavoro dell'applicazione. Questo valore può variare a seconda se stiamo in 
        /// debug mode o meno.
        /// </summary>
        public static string AppWorkingDirectoryPath
        {
            get
            {
                // The path is computed on the first read and cached. DebugModeEnabled always
                // returns false, so the value comes from the application's install directory, not
                // the process current directory.
                if (string.IsNullOrEmpty(_AppWorkingDirectoryPath))
                {
                    if (DebugModeEnabled)
                        _AppWorkingDirectoryPath = Environment.CurrentDirectory;
                    else
                        _AppWorkingDirectoryPath = MyProject.Application.Info.DirectoryPath;
                }
                return _AppWorkingDirectoryPath;
            }
        }

        #endregion Percorsi di sistema

        #region Dati di sistema - Titolo completo & Debug

        public static bool DebugModeEnabled
        {
            get { return false; }
        }

        private static string _FullAppTitle = null;
        public static string FullAppTitle
        {
            get
            {
                if (string.IsNullOrEmpty(_FullAppTitle))
                    _FullAppTitle = string.Format("{0} v.{1} (T{2})",
                        APPLICATION_TITLE,
                        MyProject.Application.Info.Version.ToString(),
                        ObretorUtils.App.GetObretorTerminalFormatVersion(MyProject.Application.Info.Version, false));
                return _FullAppTitle;
            }
        }

        #endregion Dati di sistema - Titolo completo & Debug

        #region Proprietà e variabili membro involcrate nei servizi

        private static Obretor.Net.Tools.SDK.Core.Configuration.IniFile _TerminalIniFile;
        public static Obretor.Net.Tools.SDK.Core.Configuration.IniFile TerminalIniFile
        {
            get { return _TerminalIniFile; }
        }

        /// <summary>
        /// The field starts as a null logger, so calls to Logs made before Initialize have a logger
        /// object to use.
        /// </summary>
        private static IGenericLoggingService _Logs = new GenericNullLoggingService();
        public static IGenericLoggingService Logs
        {
            get
            {
                lock (_Logs)
                    return _Logs;
            }
        }

        private static AppProgressDialog _ProgressDialog;
        public static AppProgressDialog ProgressDialog
        {
            get
            {
                lock (_ProgressDialog)
                    return _ProgressDialog;
            }
        }

        #endregion Proprietà e variabili membro involcrate nei servizi

        #region Gestione dell'inizializzazione

        private static bool _Initialized = false;
        public static bool Initialized
        {
            get { return _Initialized; }
        }

        /// <summary>
        /// Avvia l'applicazione inizializzando percorsi, log, file INI del terminale e finestra di progresso.
        /// </summary>
        public static void Initialize()
        {
            // The flag is cleared first, so a repeated call that fails partway reports false even
            // if an earlier call succeeded.
            _Initialized = false;
            try
            {
                // Any error raised before the file logger is assigned is sent to this null logger,
                // so it is not written anywhere.
                _Logs = new GenericNullLoggingService(); // Per ora instanzio un logger nullo, i log traces vengono poi salvati a partire da InitializeAppPaths

                InitializeAppPaths();

                // The log directory is created only when the sibling Temp directory exists.
                if (Directory.Exists(_AvesTempDirPath) && !Directory.Exists(_LogsDirPath))
                    Directory.CreateDirectory(_LogsDirPath);

                // Avvio del servizio di logging
                _Logs = SingleFileLoggingService.GetNew(_LogsDirPath, "ExpoExcel", ".log");
                ((SingleFileLoggingService)_Logs).CleanOnFileSizeReached(1L, SingleFileLoggingService.FileSizeFormats.Mb);



                var IniSettings = new IniFile.IniFileInitializationSettings(false);

                _TerminalIniFile = new IniFile(TerminalIniFilePath, IniSettings);

                _ProgressDialog = new AppProgressDialog(FullAppTitle); ;

                _Initialized = true;
            }
            catch (Exception ex)
            {
                // Within Initialize, _Logs has already been assigned by this point, so this test
                // does not skip the error log.
                if (_Logs is object)
                    _Logs.AppendError(ex.ToString());
                _Initialized = false;
            }
        }

        /// <summary>
        /// Inizializza l'applicazione locando i percorsi di sistema utilizzati.
        /// </summary>
        private static void InitializeAppPaths()
        {
            // With a working directory of C:\App\Bin, this gives C:\App\Bin\terminal.ini, then
            // C:\App\Temp (Temp in the parent directory), then C:\App\Bin\Log\Tools.
            _TerminalIniFilePath = PathsUtils.CombineWinPath(AppWorkingDirectoryPath, "terminal.ini");
            _AvesTempDirPath = PathsUtils.CombineWinPath(Directory.GetParent(AppWorkingDirectoryPath).FullName, "Temp");
            _LogsDirPath = PathsUtils.CombineWinPath(AppWorkingDirectoryPath, @"Log\Tools");
        }

        /// <summary>
        /// Rilacia le risorse allocate dalla procedura.
        /// </summary>
        public static void Dispose()
        {
            // Each field is set to null after it is disposed, so a second call to Dispose skips
            // what the first call already released.
            if (_ProgressDialog is object)
            {
                _ProgressDialog.Dispose();
                _ProgressDialog = null;
            }

            if (_Logs is object)
            {
                _Logs.Dispose();
                _Logs = null;
            }
        }

        #endregion Gestione dell'inizializzazione

    }
}
