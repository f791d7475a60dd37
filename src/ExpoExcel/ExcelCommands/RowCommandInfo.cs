using System;
using System.Collections.Generic;

namespace ExpoExcel.ExcelCommands
{
	/// <summary>
	/// Classe per la gestione del comando riga
	/// </summary>
	internal class RowCommandInfo
	{
		// Linea di comando completa
		private string _FullCommandLine;
		// Nome del comando
		private string _CommandName;
		// Parametri del comando
		private Dictionary<string, string> _Parameters;
		// Costruttore
		public RowCommandInfo()
		{
			// Inizializzazioni
			this._FullCommandLine = string.Empty;
			this._CommandName = string.Empty;
			this._Parameters = new Dictionary<string, string>();
		}

		/// <summary>
		/// Empty until GetNew sets it. When the line has no '?' past position 0, this is the whole
		/// untrimmed line.
		/// </summary>
		public string CommandName
		{
			get
			{
				return _CommandName;
			}
		}
		public Dictionary<string, string> Parameters
		{
			get
			{
				return _Parameters;
			}
		}

		/// <summary>
		/// Parsa la linea di comando riga ed inizializza l'oggetto
		/// </summary>
		public static RowCommandInfo GetNew(string fullCommandLine)
		{
			// A null line throws on IndexOf. Example: "Stile?Nome=A; Bold" gives command "Stile",
			// Nome→"A", Bold→"".
			RowCommandInfo newMe = new RowCommandInfo();
			
			// Inizializzazioni
			newMe._FullCommandLine = fullCommandLine;
			// cerco il comando
			int charPosition = fullCommandLine.IndexOf("?");
			// Se ho un comando, lo salvo
			if (charPosition > 0)
			{
				// Comando
				newMe._CommandName = fullCommandLine.Substring(0, charPosition).Trim();
			}
			else
			{
				// Non ho parametri quindi tutta la linea viene considerata come comando senza parametri
				newMe._CommandName = fullCommandLine;
			}
			// Se ho il carattere del comando cerco i parametri
			if (charPosition > 0)
			{
				// Estraggo la lista dei parametri
				string parameterslist = fullCommandLine.Substring(charPosition + 1, fullCommandLine.Length - charPosition - 1);
				
				// Split della stringa con il separatore caratteristico del comando riga (;).
				string[] commandsSplitted = parameterslist.Split(new char[] { ';' }, StringSplitOptions.RemoveEmptyEntries);
				// Se ho dei dati
				if (commandsSplitted != null && commandsSplitted.Length > 0)
				{
					// Ciclo nella lista dei parametri
					foreach (string pars in commandsSplitted)
					{
						// Analizzo ogni coppia di parametri
						string[] pair = pars.Split(new char[] { '=' }, StringSplitOptions.RemoveEmptyEntries);
						// A piece with no '=' (e.g. "Bold") or with empty text around it (e.g.
						// "=x" gives key "x") becomes a key with an empty value.
						if (pair != null && pair.Length == 1)
						{
							// Keys are case sensitive and trimmed, so " Bold" and "Bold" collide.
							newMe._Parameters.Add(pair[0].Trim(), string.Empty);
						}
						else if (pair != null && pair.Length > 1)
						{
							// Only the first two parts are kept: "a=b=c" stores a→b and drops c.
							// Add throws ArgumentException on a duplicate key.
							newMe._Parameters.Add(pair[0].Trim(), pair[1].Trim());
						}
					}
				}
			}
			
			return newMe;
		}
	}
}
