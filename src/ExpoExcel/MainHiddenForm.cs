/*
 * Runs as a borderless, minimized form kept off the taskbar, which reads an export file named on
 * the command line and turns it into an Excel workbook on a BackgroundWorker. Start shows the
 * progress dialog and calls StartExportAsync. StartExportAsync sets the thread culture from
 * Excel's install language, parses the command line into an ExportWorkerStartInfo, and queues the
 * worker only when the file exists. ExcelApp attaches to or creates one Excel instance and records
 * the PID of an Excel process that appeared meanwhile, so the failure path can kill just that
 * process. ExportWorker_WorkWithListini walks the file section by section and saves an .xls beside
 * it, while ExportWorker_WorkInTerminal rewrites the header and can zip the result for remote
 * pickup.
 */
using System;
using System.IO;
using System.Text;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Diagnostics;
using System.Threading;
using System.ComponentModel;
using System.Globalization;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.Office.Core;
using Obretor.Net.Tools.SDK.Core;
using Excel = Microsoft.Office.Interop.Excel;

namespace ExpoExcel
{

	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class MainHiddenForm : Form
	{
		public MainHiddenForm()
		{
			// Handlers are attached and the PID list is created before InitializeComponent,
			// because ExcelApp adds to that list the first time it is read.
			Load += Form_Load;
			FormClosing += MainHiddenForm_FormClosing;
			_CreatedExcelInstancesPids = new System.Collections.Generic.List<int>();
			// InitializeComponent assigns ExportWorker through the property, so the setter is what
			// wires ProgressChanged, RunWorkerCompleted and DoWork.
			InitializeComponent();
		}

		//Form overrides dispose to clean up the component list.
		
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				// Runs in finally so the base form is disposed even if disposing the component
				// container throws.
				base.Dispose(disposing);
			}
		}
		
		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;
		
		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainHiddenForm));
			this.ExportWorker = new System.ComponentModel.BackgroundWorker();
			this.SuspendLayout();
			// 
			//ExportWorker
			// 
			this.ExportWorker.WorkerReportsProgress = true;
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(121, 38);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
			this.Icon = ((System.Drawing.Icon) (resources.GetObject("$this.Icon")));
			this.Name = "MainHiddenForm";
			this.ShowInTaskbar = false;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "Form1";
			this.WindowState = System.Windows.Forms.FormWindowState.Minimized;
			this.ResumeLayout(false);
			
		}
		internal virtual System.ComponentModel.BackgroundWorker ExportWorker
		{
			get {return _ExportWorker;}
			// Synchronized locks on the instance, so two concurrent assignments cannot interleave
			// the detach and attach steps.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				System.ComponentModel.ProgressChangedEventHandler value2 = ExportWorker_ProgressChanged;
				System.ComponentModel.RunWorkerCompletedEventHandler value3 = ExportWorker_RunWorkerCompleted;
				System.ComponentModel.DoWorkEventHandler value4 = ExportWorker_DoWork;
				// Handlers are removed from the outgoing worker before the field changes, so a
				// replaced worker no longer calls into this form.
				if (_ExportWorker != null)
				{
					_ExportWorker.ProgressChanged -= value2;
					_ExportWorker.RunWorkerCompleted -= value3;
					_ExportWorker.DoWork -= value4;
				}
				_ExportWorker = value;
				if (_ExportWorker != null)
				{
					_ExportWorker.ProgressChanged += value2;
					_ExportWorker.RunWorkerCompleted += value3;
					_ExportWorker.DoWork += value4;
				}
			}
		}

#region Excel

		public Microsoft.Office.Interop.Excel.Application ExcelApp
		{
			get
			{
				// The instance is cached once obtained; a failed attempt leaves the field null, so
				// the next read tries again.
				if (_ExcelApp == null)
				{
					try
					{

						// Snapshot of Excel processes before acquisition, compared with a second
						// snapshot afterwards to find a process this code started.
						Process[] existingExcelProcesses = Process.GetProcessesByName("EXCEL");

						try
						{
							// Attaches to an Excel already registered as running; the exception
							// when none is registered is swallowed so a new instance is created
							// instead.
							_ExcelApp = Marshal.GetActiveObject("Excel.Application") as Microsoft.Office.Interop.Excel.Application;
						}
						catch (Exception exExcel)
						{
						}
						if (_ExcelApp == null)
						{
							_ExcelApp = new Microsoft.Office.Interop.Excel.Application();
						}
						Process[] finalProcesses = Process.GetProcessesByName("EXCEL");

						//prendere tra i processi adesso in esecuzione, quelli non presenti nella prima lista
						if (existingExcelProcesses != null && finalProcesses != null)
						{
							// Example: before {100, 200}, after {100, 200, 300} records 300. When
							// an existing instance was attached, no PID is new and nothing is
							// recorded; the break keeps at most one PID per acquisition.
							foreach (Process finalProcess in finalProcesses)
							{
								bool exists = false;
								foreach (Process existingProcess in existingExcelProcesses)
								{
									if (finalProcess.Id == existingProcess.Id)
									{
										exists = true;
										break;
									}
								}
								if (!exists)
								{
									_CreatedExcelInstancesPids.Add(finalProcess.Id);
									break;
								}
							}
						}
					}
					catch (Exception exApp)
					{
						// Any failure returns null, which ExportWorker_ExecLocalExport treats as
						// Excel not being installed.
						_ExcelApp = null;
					}
				}
				return _ExcelApp;
			}

		}

		public int[] CreatedExcelInstancesPids
		{
			// Returns a copy, so callers such as the kill-on-error path cannot alter the tracked
			// list.
			get { return _CreatedExcelInstancesPids.ToArray(); }
		}

		private string ExcelLanguageID
		{
			get
			{
				// Reading this may start Excel through ExcelApp; a failure caches null, so later
				// reads retry.
				if (string.IsNullOrEmpty(_ExcelLanguageID))
				{
					try
					{
						// The install language comes back as a numeric locale ID, which
						// StartExportAsync passes to int.Parse to pick a CultureInfo.
						_ExcelLanguageID = Convert.ToString(ExcelApp.LanguageSettings[MsoAppLanguageID.msoLanguageIDInstall]);
					}
					catch (Exception ex)
					{
						_ExcelLanguageID = null;
					}
				}
				return _ExcelLanguageID;
			}
		}

#endregion

		private bool Start()
		{
			try
			{
				MyApp.ProgressDialog.CloseDialogRequested += ProgressDialog_CloseDialogRequested;
				MyApp.ProgressDialog.Show(this, true, false);
				MyApp.ProgressDialog.Line2Control.ForeColor = System.Drawing.Color.Red;
				MyApp.ProgressDialog.ReportProgress("Inizializzazione", "Inizializzazione in corso...", "Attenzione: Non utilizzare Excel durante questa operazione");
				// Returns true even when StartExportAsync shows the alert and returns without
				// queuing the worker; only an exception yields false.
				StartExportAsync();
				return true;
			}
			catch (Exception ex)
			{
				ShowErrorMessage("Errore imprevisto durante l'esecuzione");
				return false;
			}
		}

		private void StartExportAsync()
		{
			// Runs on the calling thread, so Excel is acquired here before the worker starts.
			if (!string.IsNullOrEmpty(ExcelLanguageID))
			{
				System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.GetCultureInfo(int.Parse(ExcelLanguageID));
			}

			var par = new ExportWorkerStartInfo();
			// With no quote anywhere, the entire command-line string is taken as the file name and
			// no switches are parsed.
			if (ApplicationsUtils.GetFullCommandLine().IndexOf("\"") < 0)
			{
				par.AppParams.nomefile = ApplicationsUtils.GetFullCommandLine();
			}
			else
			{
				var arrCommandLine = Environment.GetCommandLineArgs();
				short i = 1;
				// Index 0 is the program path, so parsing starts at 1. Example: /hs=none
				// "C:\a.dat" sets HideHeader and nomefile = C:\a.dat. Any other key=value switch
				// becomes the file name, switches without '=' are ignored, and the last file-name
				// candidate wins.
				for (i = 1; i <= (arrCommandLine.Length - 1); i++)
				{
					string arg = arrCommandLine[i];
					if (arg.Trim().StartsWith("/") || arg.Trim().StartsWith("-"))
					{
						if (arg.IndexOf("=") >= 0)
						{
							string key = arg.Substring(1, arg.IndexOf("=") - 1).Trim().ToLower();
							// Takes everything after the first '=', trimmed and lowercased, so
							// "/hs = NONE" still matches "none".
							string value = arg.Substring(arg.IndexOf("=") + 1, arg.Length - arg.IndexOf("=") - 1).Trim().ToLower();
							if (key == "hs")
							{
								par.AppParams.HideHeader = value == "none";
							}
							else
							{
								par.AppParams.nomefile = arg;
							}
						}
					}
					else
					{
						par.AppParams.nomefile = arg;
					}
				}
			}

			// Controlli File ricevuto in input--------
			if (string.IsNullOrEmpty(par.AppParams.nomefile) | !File.Exists(par.AppParams.nomefile))
			{
				// Shown on this thread, after which nothing is queued and the worker never runs.
				ShowAlertMessage("Il percorso del file specificato non è valido o il file non esiste");
				return;
			}

			ExportWorker.RunWorkerAsync(par);
		}

#region Switch finestra WindowState

		public void SetExcelVisible(string lpOperation, string lpFile, string lpParameters, string lpDirectory, int nShowCmd)
		{
			// Called from the worker thread, this marshals onto the UI thread, because Handle must
			// be read there to serve as the ShellExecute owner window.
			if (this.InvokeRequired)
			{
				this.Invoke(new SetExcelVisibleInvoker(SetExcelVisible), new object[] {
					lpOperation,
					lpFile,
					lpParameters,
					lpDirectory,
					nShowCmd
				});
			}
			else
			{
				IntPtr P = this.Handle;
				WinAPI.ShellExecute(P.ToInt32(), "open", lpFile, lpParameters, lpDirectory, nShowCmd);
			}
		}


#endregion

#region Backgroud Worker

		[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
		private string ExportWorker_WorkInTerminal(ref ApplicationParametersInfo appParams)
		{
			// Reads the whole file raw with VB file number 1. Space(LOF) pre-sizes the string so
			// FileGet fills exactly the file length, and the number is closed before being reused
			// below.
			ExportWorker_ReportLogProgress("Avvio esportazione in terminal server", ExportWorkerProgressInfo.LogTypes.DebugLog);
			//appoggio per scrive la formattazione da inserire nel file temporaneo
			string strConvert = "@OBRETOR=LOCALE\r\n";
			strConvert += "@OBRETOR=EXPOEX\r\n";

			//scrive la seconda riga con, versione programma ecc
			string versionString = ObretorUtils.App.GetObretorTerminalFormatVersion(ExpoExcel.My.MyProject.Application.Info.Version, true);
			strConvert = strConvert + "@VERSIONE=" + versionString + "\r\n";

			FileSystem.FileOpen(1, appParams.nomefile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default);
			appParams.contenutoFile = Strings.Space((int)FileSystem.LOF(1));
			FileSystem.FileGet(1, ref appParams.contenutoFile);
			FileSystem.FileClose(1);

			//Rallento finché non ho chiuso
			Thread.Sleep(500);

			// Drops the first 12 characters, then after trimming leading blanks drops 2 more, so
			// the export header is replaced by the @OBRETOR and @VERSIONE lines built above; the
			// source file is assumed to start with that fixed-width header.
			appParams.contenutoFile = Strings.Mid(appParams.contenutoFile, 13);
			appParams.contenutoFile = Strings.Mid(Strings.LTrim(appParams.contenutoFile), 3);
			appParams.contenutoFile = strConvert + Strings.LTrim(appParams.contenutoFile);

			// Both values come from the PATH section; an empty default means the key is missing.
			string PathFileput = MyApp.TerminalIniFile.GetValue("PATH", "PathFile", string.Empty);
			string PathFileRemoteCopy = MyApp.TerminalIniFile.GetValue("PATH", "PathFileRemoto", string.Empty);

			var sbDebugLog = new System.Text.StringBuilder();
			sbDebugLog.AppendLine("TerminalIni settings");
			sbDebugLog.AppendFormat("PATH\\PathFile: {0}", PathFileput).AppendLine();
			sbDebugLog.AppendFormat("PATH\\PathFileRemoto: {0}", PathFileRemoteCopy).AppendLine();
			MyApp.Logs.AppendDebug(sbDebugLog.ToString());
			//Se ci sono parametri, copiamo  nel percorso giusto

			if (!((PathFileput == "") | (PathFileRemoteCopy == "")))
			{
				FileSystem.FileOpen(1, appParams.nomefile + ".tmp", OpenMode.Output, OpenAccess.Default, OpenShare.Default);
				FileSystem.PrintLine(1, appParams.contenutoFile);
				FileSystem.FileClose(1);

				// Upper bound, in one-second polls, on how long to wait for the zip to appear.
				int j = 60;
				string filename = string.Format("{0}.tmp", appParams.nomefile);
				string nome_Obretor = string.Format("{0}.zip", System.IO.Path.GetFileNameWithoutExtension(appParams.nomefile));
				string sorgente = PathsUtils.CombineWinPath(PathFileput, nome_Obretor);
				string Compress = string.Format("zipaves.exe 2 \"{0}\" \"{1}\"", filename, sorgente);
				MyApp.Logs.AppendDebug("Compressione del file tramite il comando: \r\n" + Compress);
				// Shell returns as soon as the process starts, so the zip's existence is polled
				// below instead of waiting on the process.
				Interaction.Shell(Compress, AppWinStyle.Hide);

				var waitIndex = 0;
				//Delay anti Baco
				while ((FileSystem.Dir(sorgente) == "") & waitIndex < j)
				{
					Thread.Sleep(1000);
					waitIndex++;
				}
				MyApp.Logs.AppendDebug("File compresso");
				Thread.Sleep(1111);
				// The remote path is concatenated without a separator, so PathFileRemoto must
				// already end with one.
				return "@FILE=" + PathFileRemoteCopy + nome_Obretor;
			}
			return appParams.contenutoFile;
		}

		private bool ExportWorker_WorkWithListini(ref ApplicationParametersInfo appParams, ReportExportWorkerProgress progressDelegate)
		{
			string strLetto = string.Empty;
			string strTipo = string.Empty;
			int intGetPos = 0;
			long lngPos = 0;
			long lngTotaleRighe = 0;

			try
			{
				MyApp.Logs.AppendDebug("Avvio esportazione listini");

				progressDelegate("Generazione del listino in Excel", "Inizializzazione...");

				appParams.excelLanguageId = ExcelApp.LanguageSettings[MsoAppLanguageID.msoLanguageIDInstall];

				activeExcelWorkbook = (Excel.Workbook)ExcelApp.Workbooks.Add(Type.Missing);
				var worksheet = (Excel.Worksheet)activeExcelWorkbook.ActiveSheet;
				appParams.ArrFogli = new SheetInfo[1];
				appParams.Row = 0;
				// First pass only counts lines so the second pass can report a percentage.
				using (var reader = ObretorUtils.File.OpenExportFile(appParams.nomefile))
				{
					while (reader.Peek() >= 0)
					{
						lngTotaleRighe = lngTotaleRighe + 1;
						reader.ReadLine();
					}
				}
				using (var reader = ObretorUtils.File.OpenExportFile(appParams.nomefile))
				{
					while ((reader.Peek() >= 0))
					{
						string linea = reader.ReadLine();
						linea = Strings.Replace(linea, "|5", "");
						strLetto = linea;

						lngPos = lngPos + 1;
						progressDelegate(null, string.Format("Elaborazione riga {0} di {1} ({2}%)", lngPos, lngTotaleRighe, (lngPos * 100 / lngTotaleRighe).ToString()));

						// Marker lines set the section and then also reach the switch below, so
						// @STILE_INI goes to CreaStili and @FOGLIO_INI to AggiungiFoglio. @DATI
						// and @PAGE start with '@' and are ignored in the Dati case.
						if (Strings.Trim(linea) == "@STILE_INI")
						{
							strTipo = "Stile";
						}
						else if (Strings.Mid(Strings.Trim(linea), 1, 11) == "@FOGLIO_INI")
						{
							strTipo = "Foglio";
							// Each new sheet restarts its row count at 0, so its first data line
							// is written to row 1.
							appParams.Row = 0;
						}
						else if (Strings.Trim(linea) == "@DATI")
						{
							strTipo = "Dati";
						}
						else if (Strings.Trim(linea) == "@PAGE")
						{
							//'PAGE BREAK
							NewLateBinding.LateCall(NewLateBinding.LateGet(activeExcelWorkbook.Sheets[appParams.foglio], null, "HPageBreaks", new object[] { }, null, null, null), null, "Add", new object[] { worksheet.Cells[appParams.Row + 1, 1] }, new string[] { "Before" }, null, null, true);
						}


						switch (strTipo)
						{
							case "Stile":
								CreaStili(ref appParams, linea);
								break;
							case "Foglio":
								AggiungiFoglio(ref appParams, linea);
								break;
							case "Dati":
								//' INIZIO DATI VERI E PROPRI
								if (Strings.Mid(linea, 1, 1) != "@")
								{
									//' Dati normali
									if (appParams.CI)
									{
										appParams.CellaMultipla = appParams.CellaMultipla + linea + "\r\n";
									}
									else
									{
										appParams.Row = (short)(appParams.Row + 1);
										ScriviRiga(ref appParams, worksheet, linea);
									}
								}
								else if (Strings.LCase(Strings.Mid(linea, 1, 3)) == "@ci" | Strings.LCase(Strings.Mid(linea, 1, 3)) == "@cf")
								{
									//' Dati cella multipla
									if (Strings.LCase(Strings.Mid(linea, 1, 3)) == "@ci")
									{
										appParams.CI = true;
										intGetPos = 0;
										intGetPos = Strings.InStr(linea, "|");
										// Keeps three characters starting at the first '|', e.g.
										// "@CI|12" gives "|12". With no '|', InStr returns 0,
										// which Mid rejects, so the line ends in the catch block.
										appParams.CellaMultiplaStile = Strings.Mid(linea, intGetPos, 3);
									}
									else
									{
										appParams.Row = (short)(appParams.Row + 1);
										appParams.CellaMultipla = Strings.Replace(appParams.CellaMultipla, "|5", "");
										appParams.CellaMultipla = Strings.Replace(appParams.CellaMultipla, "\t", "");

										//' scrive dove tutto il @CI e contenuti
										ScriviRiga(ref appParams, worksheet, appParams.CellaMultipla + appParams.CellaMultiplaStile);
										appParams.CellaMultipla = "";
										appParams.CellaMultiplaStile = "";
										appParams.CI = false;
									}

								}
								break;
						}

					}
				}
				// Replaces the last three characters, e.g. C:\x\list.dat becomes C:\x\list.xls, so
				// a three-character extension is expected.
				string ExcelFileName = Strings.Mid(appParams.nomefile, 1, Strings.Len(appParams.nomefile) - 3) + "xls";
				if ((Obretor.Net.Tools.SDK.Core.FilesUtils.CheckIfFileIsInUse(ExcelFileName)))
				{
					FileInfo fi = new FileInfo(ExcelFileName);
					// When the target is locked by another program, an indexed name with a '-'
					// suffix is chosen in the same folder instead of overwriting.
					string newFileName = Obretor.Net.Tools.SDK.Core.FilesUtils.GetNotInUseFileName(fi.Directory.FullName, PathsUtils.GetFileName(fi.FullName, true) + "-", "", fi.Extension, Obretor.Net.Tools.SDK.Core.FilesUtils.NotExistentFileNameIdentifiers.ByIndex);
					ExcelFileName = PathsUtils.CombineWinPath(fi.Directory.FullName, newFileName);
					if (File.Exists(newFileName))
					{
						Obretor.Net.Tools.SDK.Core.FilesUtils.TryToDelete(ExcelFileName, true);
					}
				}
				else if (File.Exists(ExcelFileName))
				{
					Obretor.Net.Tools.SDK.Core.FilesUtils.TryToDelete(ExcelFileName, true);
				}
				MyApp.Logs.AppendDebug(string.Format("Salva il risultato dell'esportazione nel file: {0}", ExcelFileName));
				activeExcelWorkbook.SaveAs(ExcelFileName, Excel.XlWindowState.xlNormal, "", "", false, false, Excel.XlSaveAsAccessMode.xlNoChange);
				// Excel is shown and left running on success so the user can see the saved
				// workbook.
				ExcelApp.Visible = true;
				MyApp.Logs.AppendDebug("Esportazione completata con successo");
				return true;
			}
			catch (Exception exx)
			{
				MyApp.Logs.AppendError(exx);
				// Kills only the Excel processes this program recorded as started, so an instance
				// it merely attached to keeps running.
				Obretor.Net.Tools.SDK.Core.ProcessesUtils.TryToKillProcesses(CreatedExcelInstancesPids);
				// The message combines section, Excel row, file line number, the raw line and the
				// exception text to locate the failing input.
				ShowInfoMessage("Listini" + "\r\n" + "Tipo: " + strTipo + "\r\n" + "NrRiga Excel: " + Conversion.Int(appParams.Row) + "|NrRiga file: " + lngPos + "\r\n" + "Riga: " + strLetto + "\r\n" + exx.Message);
				return false;
			}
			finally
			{
				MyApp.Logs.AppendDebug("Esportazione terminata");
			}

		}

#endregion

		private bool ExportWorker_ExecLocalExport(ApplicationParametersInfo appParams, bool FlagControllaSERKEY)
		{
			//'==========================GENERO DA EXPOEX.DAT========================================
			bool blnRetVal = true;
			ExportWorker_ReportLogProgress("Verifica disponibilità di Excel", ExportWorkerProgressInfo.LogTypes.DebugLog);
			// Reading ExcelApp here may start Excel; a null result switches the export to
			// OpenOffice.
			if ((ExcelApp != null))
			{
				ExportWorker_ReportLogProgress("Avvia esportazione in excel", ExportWorkerProgressInfo.LogTypes.DebugLog);
				blnRetVal = ExportWorker_ExportWithExcel(ref appParams, ExcelApp, FlagControllaSERKEY, this.ExportWorker_ReportProgress);
			}
			else
			{
				ExportWorker_ReportLogProgress("Excel non installato, tentativo di esportazione via OpenOffice avviato", ExportWorkerProgressInfo.LogTypes.DebugLog);
				blnRetVal = ExportWorker_ExportWithOpenOffice(ref appParams.nomefile);
			}

			return blnRetVal;
		}

#region Field members

		[AccessedThroughProperty("ExportWorker")]
		private System.ComponentModel.BackgroundWorker _ExportWorker;
		private System.Collections.Generic.List<int> _CreatedExcelInstancesPids;
		private Microsoft.Office.Interop.Excel.Application _ExcelApp;
		private string _ExcelLanguageID;
		/// <summary>
		/// Workbook created by ExportWorker_WorkWithListini and used by its page-break handling; it
		/// stays open after SaveAs.
		/// </summary>
		private Microsoft.Office.Interop.Excel.Workbook activeExcelWorkbook;
#endregion

	}
}
