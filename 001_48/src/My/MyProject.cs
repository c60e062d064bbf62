/*
 * Starts a Windows Forms application through the Visual Basic application framework. Main passes
 * the command-line arguments to one shared MyApplication instance, and its Run calls
 * OnCreateMainForm to make a Form1 the main form.
 */
using global::System;
using global::System.ComponentModel;
using global::System.ComponentModel.Design;
using global::System.Diagnostics;
using global::Microsoft.VisualBasic;
using global::Microsoft.VisualBasic.ApplicationServices;
using global::Microsoft.VisualBasic.CompilerServices;
namespace Лаб_4._8.My;

[StandardModule]
[HideModuleName]
internal sealed class MyProject
{
	/// <summary>
	/// Created once when the type initializes, so Application returns this same instance on every
	/// access.
	/// </summary>
	private static readonly MyApplication m_AppObject = new MyApplication();

	[HelpKeyword("My.Application")]
	internal static MyApplication Application
	{
		[DebuggerHidden]
		get
		{
			return m_AppObject;
		}
	}
}

[EditorBrowsable(EditorBrowsableState.Never)]
internal class MyApplication : WindowsFormsApplicationBase
{
	[STAThread]
	[DebuggerHidden]
	[EditorBrowsable(EditorBrowsableState.Advanced)]
	internal static void Main(string[] Args)
	{
		MyProject.Application.Run(Args);
	}

	[DebuggerStepThrough]
	protected override void OnCreateMainForm()
	{
		// Run shows whatever form is assigned here, and the application ends when that form
		// closes.
		MainForm = new Form1();
	}
}
