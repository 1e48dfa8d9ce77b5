/*
 * Turns a positional command line into one document job. It reads the server name from the ini
 * file and opens a session. It then walks the arguments and, once enough have been read, prints or
 * emails the document. DoFormPrint and DoFormEmail share a path: both fetch the document through
 * WIN.GETDOC under a key built from machine, process and time, store the reply in the PrintOut
 * record, pick a printer from PrintType and pass that record to a DmsForm. Both read the static
 * server name, so Main sets it first.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using System.IO;
using DorleVo;
using PrideRel;
using EvlaTo;

namespace DmsFormPrinter
{
	[StandardModule]
	sealed class Module1
	{
		/// <summary>
		/// Set once at the start of Main and passed to every data object and print call; empty when
		/// the ini file can't be read.
		/// </summary>
		private static string serverName = string.Empty;

		[STAThread]
		public static void Main()
		{
			string[] commandLineArgs = Environment.GetCommandLineArgs();
			string DocType = string.Empty;
			string DocRef = string.Empty;
			string Branch = string.Empty;
			bool HeadedPaper = false;
			int WaitTime = 0;
			// Sixth argument, the number of copies; stays 1 when fewer than six arguments are
			// given.
			int index = 1;
			// With no seventh argument PrintType stays 0, which matches none of the printer cases.
			int PrintType = default;
			string EmailAdd = string.Empty;
			string EmailSubj = string.Empty;
			string EmailBody = string.Empty;
			bool Bground = false;
			// Positions 1 to 3 count only when non-empty and 4 to 6 always count; from 7 on the
			// counter is set to the position itself, so it reaches 7 and 11 whatever came before.
			int ArgCtr = 0;
			serverName = GetServerName();
			// The session the client's programs start with (as Navigator's Sub Main does): the server
			// from the ini file; no one logged in.
			using (var connectionFactory = new Navigator.Core.Common.Connection_Management.Connection.ConnectionFactory("https://staging-services.example/api/customerservers"))
				Navigator.Core.Common.Session_Management.NavigatorSessionManager.LegacyHandShake(connectionFactory.DoHandShakeUsingFallBack());
			Extensions.Global.DmsUser = new Extensions.User();
			int _upperBorder = commandLineArgs.Length - 1;
			// Element 0 is the program path, so arguments are read from 1.
			for (int _index = 1; _index <= _upperBorder; _index++)
			{
				try
				{
					switch (_index)
					{
						case 1:
							{
								DocType = commandLineArgs[_index];
								if (StringType.StrCmp(DocType, "", false) != 0)
								{
									ArgCtr += 1;
								}

								break;
							}
						case 2:
							{
								DocRef = commandLineArgs[_index];
								if (StringType.StrCmp(DocRef, "", false) != 0)
								{
									ArgCtr += 1;
								}

								break;
							}
						case 3:
							{
								Branch = commandLineArgs[_index];
								if (StringType.StrCmp(Branch, "", false) != 0)
								{
									ArgCtr += 1;
								}

								break;
							}
						case 4:
							{
								HeadedPaper = StringType.StrCmp(commandLineArgs[_index], "1", false) == 0;
								ArgCtr += 1;
								break;
							}
						case 5:
							{
								WaitTime = Conversions.ToInteger(commandLineArgs[_index]);
								ArgCtr += 1;
								break;
							}
						case 6:
							{
								index = Conversions.ToInteger(commandLineArgs[_index]);
								ArgCtr += 1;
								break;
							}
						case 7:
							{
								PrintType = Conversions.ToInteger(commandLineArgs[_index]);
								ArgCtr = 7;
								break;
							}
						case 8:
							{
								EmailAdd = commandLineArgs[_index];
								ArgCtr = 8;
								break;
							}
						case 9:
							{
								EmailSubj = commandLineArgs[_index];
								ArgCtr = 9;
								break;
							}
						case 10:
							{
								EmailBody = commandLineArgs[_index];
								ArgCtr = 10;
								break;
							}
						case 11:
							{
								Bground = StringType.StrCmp(commandLineArgs[_index], "1", false) == 0;
								ArgCtr = 11;
								break;
							}
					}
					// The check runs after every argument. Exactly seven arguments print once.
					// Eleven print at position 7 and then email at position 11, with the same
					// document and PrintType.
					if (ArgCtr == 7)
					{
						DoFormPrint(DocType, DocRef, Branch, HeadedPaper, WaitTime, index, PrintType);
					}
					else if (ArgCtr == 11)
					{
						DoFormEmail(DocType, DocRef, Branch, EmailAdd, EmailSubj, EmailBody, Bground, PrintType);
					}
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					ProjectData.ClearProjectError();
				}
			}
		}

		/// <summary>
		/// Returns the first line of the ini file. It returns an empty string if the file can't be
		/// opened or read, and null if the file is empty.
		/// </summary>
		private static string GetServerName()
		{
			string IniLoc = Navigator.Core.Common.Helpers.FolderHelper.IniFileLocation;
			string SName = string.Empty;

			try
			{
				// Get the server name from the ini file
				
				using (var streamReader = new StreamReader(IniLoc))
				{
					SName = streamReader.ReadLine();
				}
			}
			catch (Exception e)
			{
				ProjectData.SetProjectError(e);
				SName = string.Empty;
				ProjectData.ClearProjectError();
			}

			return SName;
		}

		/// <summary>
		/// Unlike DoFormPrint, it builds clsDmsData and calls WIN.GETDOC without the extra true
		/// argument.
		/// </summary>
		public static void DoFormEmail(string DocType, string DocRef, string Branch, string EmailAdd, string EmailSubj, string EmailBody, bool Bground, int PrintType)
		{
			var QREB = new DmsRemotes();
			string _key;
			var DMSM = new clsDmsData(serverName);
			var Params = new DynamicArray();
			string data = string.Empty;
			// Create a temp key
			_key = Environment.MachineName + Conversions.ToString(Process.GetCurrentProcess().Id) + Conversions.ToString(clsDmsData.Date()) + Conversions.ToString(clsDmsData.Time());
			// Get the document stream
			Params.Replace(1, DocType);
			// The key is unique per machine, process and moment, so two runs on one machine differ
			// at least by process id.
			Params.Replace(2, _key);
			Params.Replace(3, DocRef);
			Params.Replace(4, "1");
			Params.Replace(5, Branch);
			// The reply replaces Params, and it is this reply that is written to PrintOut below.
			Params = DMSM.CallProg("WIN.GETDOC", Params);
			data = Params.StringVal;
			// Check for page breaks at the end of the file
			if (StringType.StrCmp(data.Substring(Strings.Len(data) - 1, 1), "\f", false) == 0)
			{
				data = data.Remove(Strings.Len(data) - 1, 1);
			}

			// Write the data to the printout table
			DMSM.createrecord("PrintOut", "PARAMETERS", "JUNK", clsDmsData.ReadAction.EieioKeepLock);
			DMSM.set_record("PrintOut", Params);
			// Print it
			var Form = new DmsForm();
			// 1 to 4 pick the invoice, job card, portrait report or landscape report printer; any
			// other value leaves the form's printer unchanged.
			switch (PrintType)
			{
				case 1:
					{
						Form.SelectInvoicePrinter();
						break;
					}

				case 2:
					{
						Form.SelectJobCardPrinter();
						break;
					}

				case 3:
					{
						Form.SelectPortraitReportPrinter();
						break;
					}

				case 4:
					{
						Form.SelectLandscapeReportPrinter();
						break;
					}
			}

			// Bground is true only when the eleventh argument is exactly "1".
			Form.EmailForm(DMSM.get_record("PrintOut"), EmailAdd, EmailSubj, EmailBody, Bground);
			Form = null;
			GC.Collect();
		}

		public static void DoFormPrint(string DocType, string DocRef, string Branch, bool HeadedPaper, int WaitTime, int NumCopies, int PrintType)
		{
			string _key;
			var Params = new DynamicArray();
			var DMSM = new clsDmsData(serverName, true);
			string data = string.Empty;
			// Create a temp key
			_key = Environment.MachineName + Conversions.ToString(Process.GetCurrentProcess().Id) + Conversions.ToString(clsDmsData.Date()) + Conversions.ToString(clsDmsData.Time());
			// Get the document stream
			Params.Replace(1, DocType);
			Params.Replace(2, _key);
			Params.Replace(3, DocRef);
			Params.Replace(4, "1");
			Params.Replace(5, Branch);
			Params = DMSM.CallProg("WIN.GETDOC", Params, true);
			data = Params.StringVal;
			// Check for page breaks at the end of the file
			if (StringType.StrCmp(data.Substring(Strings.Len(data) - 1, 1), "\f", false) == 0)
			{
				data = data.Remove(Strings.Len(data) - 1, 1);
			}

			// Write the data to the printout table
			DMSM.createrecord("PrintOut", "PARAMETERS", "JUNK", clsDmsData.ReadAction.EieioKeepLock);
			DMSM.set_record("PrintOut", Params);
			// Print it
			var Form = new DmsForm();
			switch (PrintType)
			{
				case 1:
					{
						Form.SelectInvoicePrinter();
						break;
					}

				case 2:
					{
						Form.SelectJobCardPrinter();
						break;
					}

				case 3:
					{
						Form.SelectPortraitReportPrinter();
						break;
					}

				case 4:
					{
						Form.SelectLandscapeReportPrinter();
						break;
					}
			}

			// With 3 copies the record is printed three times; 0 or a negative count prints
			// nothing.
			int _upper = NumCopies;
			for (int _i = 1; _i <= _upper; _i++)
				Form.PrintForm(DMSM.get_record("PrintOut"), serverName, Branch);
		}
	}
}
