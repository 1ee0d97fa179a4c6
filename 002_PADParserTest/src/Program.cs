/*
 * Runs a frmMain window until it closes, then exits.
 */
using System;

namespace PADParserTest
{
	static class Program
	{
		/// <summary>
		/// Windows Forms needs a single-threaded apartment for clipboard and dialogs.
		/// </summary>
		[STAThread]
		static void Main()
		{
			System.Windows.Forms.Application.Run(new frmMain());
		}
	}
}
