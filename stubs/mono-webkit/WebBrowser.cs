// Stand-in for a browser engine: Mono's WebBrowser has no page engine on Debian, and
// Mono.WebBrowser's Manager loads this class from the assembly mono-webkit when
// MONO_BROWSER_ENGINE=webkit. It keeps one browser's history and tells the control which page
// it shows, printing "page: <address>" for each; it fetches and draws nothing.
// It is C#, not Visual Basic: IWebBrowser's CreateNewWindow event has a delegate that returns a
// value, and Visual Basic cannot implement such an event (error BC31084).
using System;
using System.Collections.Generic;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67 // the events of a renderer that this stand-in never raises

namespace Mono.WebKit
{
	public class WebBrowser : IWebBrowser, INavigation
	{
		readonly List<string> pages = new List<string> ();
		int current = -1;

		void Show ()
		{
			string url = pages [current];
			LoadStarted?.Invoke (this, new LoadStartedEventArgs (url, null));
			LoadCommited?.Invoke (this, new LoadCommitedEventArgs (url));
			Console.WriteLine ("page: " + url);
		}

		// INavigation: the history.
		public void Go (string url)
		{
			pages.RemoveRange (current + 1, pages.Count - current - 1);
			pages.Add (url);
			current++;
			Show ();
		}

		public void Go (string url, LoadFlags flags) => Go (url);

		public bool Back ()
		{
			if (!CanGoBack)
				return false;
			current--;
			Show ();
			return true;
		}

		public bool Forward ()
		{
			if (!CanGoForward)
				return false;
			current++;
			Show ();
			return true;
		}

		public void Reload ()
		{
			if (current >= 0)
				Show ();
		}

		public void Reload (ReloadOption option) => Reload ();

		public bool CanGoBack => current > 0;
		public bool CanGoForward => current < pages.Count - 1;
		public int HistoryCount => pages.Count;

		public void Go (int index) { }
		public void Go (int index, bool relative) { }
		public void Home () { }
		public void Stop () { }

		// IWebBrowser: nothing to draw into.
		public bool Load (IntPtr handle, int width, int height) => true;
		public void Shutdown () { }
		public void FocusIn (FocusOption focus) { }
		public void FocusOut () { }
		public void Activate () { }
		public void Deactivate () { }
		public void Resize (int width, int height) { }
		public void Render (byte [] data) { }
		public void Render (string html) { }
		public void Render (string html, string uri, string contentType) { }
		public void ExecuteScript (string script) { }

		public bool Initialized => true;
		public IWindow Window => null;
		public IDocument Document => null;
		public bool Offline { get; set; }
		public INavigation Navigation => this;

		public event EventHandler Focus;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event AlertEventHandler Alert;
		public event LoadStartedEventHandler LoadStarted;
		public event LoadCommitedEventHandler LoadCommited;
		public event ProgressChangedEventHandler ProgressChanged;
		public event LoadFinishedEventHandler LoadFinished;
		public event StatusChangedEventHandler StatusChanged;
		public event SecurityChangedEventHandler SecurityChanged;
		public event ContextMenuEventHandler ContextMenuShown;
		public event NavigationRequestedEventHandler NavigationRequested;
		public event NodeEventHandler KeyDown;
		public event NodeEventHandler KeyPress;
		public event NodeEventHandler KeyUp;
		public event NodeEventHandler MouseClick;
		public event NodeEventHandler MouseDoubleClick;
		public event NodeEventHandler MouseDown;
		public event NodeEventHandler MouseEnter;
		public event NodeEventHandler MouseLeave;
		public event NodeEventHandler MouseMove;
		public event NodeEventHandler MouseUp;
	}
}
