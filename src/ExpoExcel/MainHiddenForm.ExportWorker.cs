using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ExpoExcel
{
	public partial class MainHiddenForm : System.Windows.Forms.Form
	{

        #region Durezze




		
		#region "Other funcs"
		private void AttendiConfermaRicezioneFile(string timeout, string File)
		{
			try
			{
				if (string.IsNullOrEmpty(timeout))
					timeout = "120";
				int t = 0;
				while (t < Conversions.ToDouble(timeout))
				{
					if (ExpoExcel.My.MyProject.Computer.Clipboard.GetText() == "@AVES=OK")
					{
						if (Microsoft.VisualBasic.FileSystem.Dir(File, FileAttribute.Normal) != "")
							Microsoft.VisualBasic.FileSystem.Kill(File);
						// Moves the counter up to the timeout so the loop ends right after the
						// confirmation.
						t = Conversions.ToInteger(timeout);
					}
					else
					{
						// Keeps window messages flowing between the one-second sleeps.
						System.Windows.Forms.Application.DoEvents();
						System.Threading.Thread.Sleep(1000);
						t++;
					}
				}
			}
			catch (Exception ex)
			{
			}
		}

        private void ShowAlertMessage(string Msg)
		{
			ShowMessage(Msg, System.Windows.Forms.MessageBoxIcon.Warning);
		}
		private void ShowInfoMessage(string Msg)
		{
			ShowMessage(Msg, System.Windows.Forms.MessageBoxIcon.Information);
		}
		private void ShowErrorMessage (string Msg)
		{
			ShowMessage(Msg, System.Windows.Forms.MessageBoxIcon.Error);
		}

		/// <summary>
		/// Visualizza un messaggio a schermo.
		/// </summary>
		/// <param name="Msg">Il testo del messaggio. E' possibile utilizzare i ritorni a capo
		/// standard VB all'interno del testo.</param>
		/// <param name="Icon">Il tipo di messaggio (errore, avvertenza, informativo...)</param>
		private void ShowMessage(string Msg, System.Windows.Forms.MessageBoxIcon Icon)
		{
			// Replaces the two-character sequence backslash-n, not a real newline. For example,
			// the text Riga1\nRiga2 is shown on two lines.
			Msg = Msg.Replace("\\n", Constants.vbCrLf);
			System.Windows.Forms.MessageBox.Show(Msg, "Expo Excel", MessageBoxButtons.OK, Icon);
		}

		/// <summary>
		/// Distrugge l'oggetto passatogli
		/// </summary>
		private void DisposeComObject(object comObject)
		{
			try
			{
				// Errors are ignored, so passing null or an object that is not COM does nothing
				// visible.
				Marshal.ReleaseComObject(comObject);
			}
			catch (Exception ex)
			{
			}
		}
        #endregion
#endregion

        #region Gestione della form

        private void Form_Load(object eventSender, System.EventArgs eventArgs)
		{
            // The form stays hidden. Only a false result from Start ends the application here.
            Hide();

            if (!Start())
            {
			    Application.Exit();
            }
		}
		/// <summary>
		/// Closing the form always ends the application, after hiding the progress dialog.
		/// </summary>
		private void MainHiddenForm_FormClosing(object sender, System.Windows.Forms.FormClosingEventArgs e)
		{
			MyApp.ProgressDialog.Hide();
			Application.ExitThread();
			Application.Exit();
		}
		private void ProgressDialog_CloseDialogRequested(object Sender, System.EventArgs Args)
		{
			MyApp.ProgressDialog.Close();
			Application.Exit();
		}

		#endregion 
		#region ExportWorker WorkerClass
		// NOTA BENE!!
		// Tutto quello che riguardo l'esportazione viene eseguito all'interno di un thread parallelo, mediante il Backgroundworker "ExportWorker"
		// Per modificare elementi del programma principale, le azioni da eseguire devono essere effettuate o all'interno del 
		// gestore dei progressi (ExportWorker_ProgressChanged) oppure all'interno del gestore del completamento (ExportWorker_RunWorkerCompleted)
		// Ciò può essere effettuato anche tramite "Stack sharing", ovvero, inserendo del codice all'interno della proprietà "Result"
		// dell'argomento di terminazione insieme allo stato del completamento (vedi ExportWorker_ReportClipboardProgress)
		// Sarà poi il gestore degli eventi a stabilire come interpretare detto codice ed eseguirlo opportunamente.


        #region WorkerDataStructs

        internal class ExportWorkerStartInfo
		{
            private ApplicationParametersInfo _AppParams;

			public ExportWorkerStartInfo()
			{
				_AppParams = new ApplicationParametersInfo();
			}

			public ApplicationParametersInfo AppParams
			{
				get { return _AppParams; }
			}
		}

		internal class ExportWorkerProgressInfo
		{
            public string CurrentProgressAction;
			public string ProgressLine1;
			public bool AppendOnLog;
			public bool AppendOnProgressDialog;
			public string LogMessage;
			public LogTypes LogType;
			public string DataToCopyOnClipboard;
			public bool ClearClipboardBeforeSetData;

			public ExportWorkerProgressInfo()
			{
				ProgressLine1 = null;
				AppendOnLog = false;
				AppendOnProgressDialog = false;
				LogMessage = null;
				LogType = LogTypes.InfoLog;
				DataToCopyOnClipboard = null;
				ClearClipboardBeforeSetData = true;
			}

			public enum LogTypes
			{
				ErrorLog = 0,
				DebugLog = 1,
				InfoLog = 2,
				AlertLog = 3,
			}
		}

		internal class ExportWorkerCompletedInfo
        {

            #region Definizioni e variabili interne

            public enum CompletionStatues
			{
				Failed = -1,
				Succeded = 1,
				SuccededWithTerminalDataAvailables = 2,
			}

			private CompletionStatues _CompletionStatus;
			private ApplicationParametersInfo _AppParams;
			private Exception _RaisedException;
			private string _GeneratedTerminalData;

			#endregion

            #region Costruttori e distruttori

            public ExportWorkerCompletedInfo()
			{
			}

			public static ExportWorkerCompletedInfo GetSuccesfullyCompleted(ApplicationParametersInfo AppParams, string GeneratedTerminalData)
			{
				var o = new ExportWorkerCompletedInfo();
				// Null or empty terminal data gives Succeded. Any other text gives
				// SuccededWithTerminalDataAvailables, which makes the completion handler hand the
				// data to the clipboard.
				o._CompletionStatus = (string.IsNullOrEmpty(GeneratedTerminalData)) ? CompletionStatues.Succeded : CompletionStatues.SuccededWithTerminalDataAvailables;
				o._AppParams = AppParams;
				o._RaisedException = null;
				o._GeneratedTerminalData = GeneratedTerminalData;
				return o;
			}

			/// <summary>
			/// GeneratedTerminalData stays null for a failed run.
			/// </summary>
			public static ExportWorkerCompletedInfo GetFailed(ApplicationParametersInfo AppParams, Exception ex)
			{
				var o = new ExportWorkerCompletedInfo();
				o._CompletionStatus = CompletionStatues.Failed;
				o._AppParams = AppParams;
				o._RaisedException = ex;
				return o;
			}

			#endregion

			#region Membri pubblici

			public CompletionStatues CompletionStatus
			{
				get { return _CompletionStatus; }
			}

			public ApplicationParametersInfo AppParams
			{
				get { return _AppParams; }
			}

			public Exception RaisedException
			{
				get { return _RaisedException; }
			}

			public string GeneratedTerminalData
			{
				get { return _GeneratedTerminalData; }
			}

			#endregion
		}

		private delegate void ReportExportWorkerProgress(string currentAction, string line1);

		private delegate void SetExcelVisibleInvoker(string lpOperation, string lpFile, string lpParameters, string lpDirectory, int nShowCmd);

		#endregion

		
		#region Work procedures
		/// <summary>
		/// Carica l'intero contenuto del file specificato all'interno dei parametri
		/// dell'applicazione ed esegue la procedura di esportazione corrispondente.
		/// </summary>
		private void ExportWorker_DoWork(object sender, DoWorkEventArgs e)
		{
            // The cast is outside the try, so a wrong argument type is not turned into a Failed
            // result.
            var WorkArgs = (ExportWorkerStartInfo)e.Argument;

			try
			{
				bool bInt = false;
				string terminalData = null;
				MyApp.Logs.AppendDebug(string.Format(@"Lettura del file {0} in corso...", WorkArgs.AppParams.nomefile));
				try
				{
					// A zero-length file is rejected as an IOException. It is wrapped below as an
					// ExportException, so the user sees a warning, not an unexpected error.
					if (Conversions.ToBoolean(FileSystem.FileLen(WorkArgs.AppParams.nomefile) == 0))
						throw new System.IO.IOException("Impossibile accedere al file di esportazion");

					ExportWorker_ReportLogProgress(string.Format(@"Caricamento del file: '{0}'", WorkArgs.AppParams.nomefile), ExportWorkerProgressInfo.LogTypes.DebugLog);
					FileSystem.FileOpen(1, WorkArgs.AppParams.nomefile, OpenMode.Binary, OpenAccess.Read, OpenShare.Default, -1);
					// The buffer is as long as the whole file, so one FileGet reads all of it. The
					// text is appended to whatever contenutoFile already holds.
					string lData = Strings.Space(Convert.ToInt32(FileSystem.LOF(1)));
					while (!FileSystem.EOF(1))
					{
						FileSystem.FileGet(1, ref lData, -1L, false);
						WorkArgs.AppParams.contenutoFile = WorkArgs.AppParams.contenutoFile + lData;
					}
					FileSystem.FileClose(new int[] { 1 });
				}
				catch (UnauthorizedAccessException UnauthEx)
				{
					throw new ExportException("Impossibile accedere al file di esportazione", UnauthEx);
				}
				catch (System.IO.IOException IOEx)
				{
					throw new ExportException("Impossibile accedere al file di esportazione", IOEx);
				}
				// A case-sensitive match anywhere in the content. The flag is used only by the
				// local export.
				if (Strings.InStr(1, WorkArgs.AppParams.contenutoFile, "int=SERKEY", CompareMethod.Binary) != 0)
					bInt = true;

				MyApp.Logs.AppendDebug("Avvio della procedura di esportazione");
				//Impostazione del linguaggio per Excel, utile in alcune situazioni particolari.
				if (!ExcelLanguageID.IsEmpty())
					System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.GetCultureInfo(Int32.Parse(ExcelLanguageID));
				// In base al tipo di operazione da eseguire ne viene eseguita una variante
				ApplicationParametersInfo RefParams;
				// The branch is chosen by a case-sensitive prefix. Only the terminal branch sets
				// terminalData, so only that branch can produce terminal data for the clipboard.
				if (Strings.Left(WorkArgs.AppParams.contenutoFile, 12) == "@AVES=LOCALE")
				{
					RefParams = WorkArgs.AppParams;
					terminalData = ExportWorker_WorkInTerminal(ref RefParams);
				}
				else if (Strings.Left(WorkArgs.AppParams.contenutoFile, 16) == "@LISTINI=LISTINI")
				{
					RefParams = WorkArgs.AppParams;
					ExportWorker_WorkWithListini(ref RefParams, new ReportExportWorkerProgress(ExportWorker_ReportProgress));
				}
				else
				{
					ExportWorker_ExecLocalExport(WorkArgs.AppParams, bInt);
				}


				// For the price-list and local branches terminalData is still null, so the status
				// is Succeded.
				e.Result = ExportWorkerCompletedInfo.GetSuccesfullyCompleted(WorkArgs.AppParams, terminalData);
			}
			catch (Exception ex)
			{
				// Every exception, including ExportException, ends here. The completion handler
				// picks the message from the exception type.
				e.Result = ExportWorkerCompletedInfo.GetFailed(WorkArgs.AppParams, ex);
            }
        }
		#endregion

		#region Completion procedures
		
		
		private void ExportWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
		{
			try
			{
                var ExportResult = (ExportWorkerCompletedInfo)e.Result;
				// The fallback lets the error message read nomefile even when no parameters came
				// back.
				var OperationAppParams = ExportResult.AppParams ?? new ApplicationParametersInfo();

				switch (ExportResult.CompletionStatus)
				{
					case ExportWorkerCompletedInfo.CompletionStatues.Failed:
						{
							MyApp.Logs.AppendError(ExportResult.RaisedException);
							MyApp.ProgressDialog.Hide();
							// An ExportException shows its own message as a warning. Any other
							// exception shows only the file name, and the details go to the log.
							if ((ExportResult.RaisedException is ExportException))
							{
								var MsgBuf = new System.Text.StringBuilder();
								MsgBuf.AppendLine("Esportazione fallita a causa del seguente errore:").AppendLine();
								MsgBuf.AppendFormat("- {0}", ExportResult.RaisedException.Message).AppendLine();
								ShowAlertMessage(MsgBuf.ToString());
							}
							else
							{
								var MsgBuf = new System.Text.StringBuilder();
								MsgBuf.AppendLine("Errore imprevisto durante l'esportazione del file:").AppendLine();
								MsgBuf.AppendLine(System.IO.Path.GetFileNameWithoutExtension(OperationAppParams.nomefile)).AppendLine();
								MsgBuf.AppendLine("Consultare i log per maggiori informazioni");
								ShowErrorMessage(MsgBuf.ToString());
							}

							break;
						}
					case ExportWorkerCompletedInfo.CompletionStatues.Succeded:
						{
							MyApp.ProgressDialog.ReportProgress("Esportazione", "Operazione completata con successo.", string.Empty, 1);
							System.Windows.Forms.Application.DoEvents();
							break;
						}
					case ExportWorkerCompletedInfo.CompletionStatues.SuccededWithTerminalDataAvailables:
						{
							MyApp.ProgressDialog.ReportProgress("Esportazione", "Trasmissione dei dati al client...", null);
							System.Windows.Forms.Application.DoEvents();
							// Clear, wait one second, then set the text: the same order the
							// progress handler uses for clipboard data.
							ExpoExcel.My.MyProject.Computer.Clipboard.Clear();
							System.Threading.Thread.Sleep(1000);
							ExpoExcel.My.MyProject.Computer.Clipboard.SetText(ExportResult.GeneratedTerminalData);
							System.Windows.Forms.Application.DoEvents();
							break;
						}
				}

				// Runs after every status, and FormClosing then ends the application.
				Close();
			}
			catch (Exception ex)
			{
                MyApp.Logs.AppendError(ex);
				Close();
			}
		}
		#endregion

		
		#region Report progress

		#region Clipboard data setter

		/// <summary>
		/// Copia i dati specificati all'interno dello Clipboard di Windows.
		/// ATTENZIONE!!: Questa funzionalità è disponibile SOLO ESCLUSIVAMENTE per l'implementazione terminale
		/// dell'ExpoExcel.
		/// </summary>
		private void ExportWorker_ReportClipboardProgress(string DataToCopyOnClipboard, bool ClearClipboardBeforeSetData)
		{
            // Only the clipboard fields are set. The log and dialog flags stay false, so the
            // progress handler only touches the clipboard.
            var progressInfo = new ExportWorkerProgressInfo {
                DataToCopyOnClipboard = DataToCopyOnClipboard,
                ClearClipboardBeforeSetData = ClearClipboardBeforeSetData
            };
            // The percentage is always 0; only the attached info object carries meaning.
            ExportWorker.ReportProgress(0, progressInfo);
		}
		#endregion
		#region Dialog progress setters
		/// <summary>
		/// Segnala al thread padre il progresso delle operazioni, che di seguito vengono
        /// visualizzate all'interno della finestra di progresso dell'applicazione.
		/// </summary>
		private void ExportWorker_ReportProgress(string CurrentAction, string line1)
		{
            // When both values are null, nothing is reported; only pending messages are processed.
            if (CurrentAction == null && line1 == null)
            {
                Application.DoEvents();
                return;
            }
                
            var progressInfo = new ExportWorkerProgressInfo {
                AppendOnProgressDialog = true,
                AppendOnLog = false,
                CurrentProgressAction = CurrentAction,
                ProgressLine1 = line1
            };
            ExportWorker.ReportProgress(0, progressInfo);
		}
		#endregion

		#region App log progress setters
		/// <summary>
		/// Segnala al thread parent il progresso delle operazioni da inserre all'interno del file di log (se previsto).
		/// </summary>
        private void ExportWorker_ReportLogProgress(string Message, ExportWorkerProgressInfo.LogTypes logType)
		{
            var progressInfo = new ExportWorkerProgressInfo {
                AppendOnProgressDialog = false,
                AppendOnLog = true,
                LogType = logType,
                LogMessage = Message
            };
            ExportWorker.ReportProgress(0, progressInfo);
		}
		#endregion

		#region Progress changed event
		private void ExportWorker_ProgressChanged(object sender, ProgressChangedEventArgs e)
		{
            // Every ReportProgress call here passes an ExportWorkerProgressInfo as user state.
            var BufObj = (ExportWorkerProgressInfo)e.UserState;

			// One info object can log, update the dialog and set the clipboard, in that order.
			if (BufObj.AppendOnLog)
			{
				switch (BufObj.LogType)
				{
					case ExportWorkerProgressInfo.LogTypes.ErrorLog:
                        MyApp.Logs.AppendError(BufObj.LogMessage);
                        break;
					case ExportWorkerProgressInfo.LogTypes.DebugLog:
                        MyApp.Logs.AppendDebug(BufObj.LogMessage);
                        break;
					case ExportWorkerProgressInfo.LogTypes.InfoLog:
                        MyApp.Logs.AppendInfo(BufObj.LogMessage);
                        break;
					case ExportWorkerProgressInfo.LogTypes.AlertLog:
                        MyApp.Logs.AppendAlert(BufObj.LogMessage);
                        break;
                    default:
                        // An unlisted log type throws on the UI thread, inside the progress event.
                        throw new Exception("Unsupported log type");
				}
			}

			if (BufObj.AppendOnProgressDialog)
                MyApp.ProgressDialog.ReportProgress(BufObj.CurrentProgressAction, BufObj.ProgressLine1, null);

			// Only a null value skips the clipboard step.
			if (BufObj.DataToCopyOnClipboard is object)
			{
				Application.DoEvents();
				if (BufObj.ClearClipboardBeforeSetData)
				{
					System.Windows.Forms.Clipboard.Clear();
					// The one-second pause between clear and set blocks the UI thread.
					System.Threading.Thread.Sleep(1000);
				}

				System.Windows.Forms.Clipboard.SetText(BufObj.DataToCopyOnClipboard);
				Application.DoEvents();
			}
		}
		#endregion
		
		#endregion 

		#endregion

	}
}
