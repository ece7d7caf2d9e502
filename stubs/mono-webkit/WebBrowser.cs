// Stand-in web engine, not a renderer: it fetches and draws nothing. Mono's WebBrowser control
// loads it when MONO_BROWSER_ENGINE=webkit, in place of the Gecko engine that is not on these
// machines. It keeps the history and raises the load events, so Navigating and Navigated fire.
// Written in C# because Visual Basic cannot declare an event whose delegate returns a value
// (BC31084), and IWebBrowser.CreateNewWindow has one.
using System;
using System.Collections.Generic;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67

namespace Mono.WebKit
{
	public class WebBrowser : IWebBrowser, INavigation
	{
		readonly List<string> history = new List<string> ();
		int current = -1;

		public bool Load (IntPtr handle, int width, int height) { return true; }
		public bool Initialized { get { return true; } }
		public INavigation Navigation { get { return this; } }
		/// <summary>
		/// Document and Window give null in this stub, where a real engine gives the loaded page's
		/// DOM document and window.
		/// </summary>
		public IDocument Document { get { return null; } }
		public IWindow Window { get { return null; } }
		public bool Offline { get; set; }

		public void Go (string url)
		{
			url = url.Replace ('\\', '/');
			if (!url.Contains ("://"))
				url = "http://" + url;
			history.RemoveRange (current + 1, history.Count - current - 1);
			history.Add (new Uri (url).AbsoluteUri);
			current = history.Count - 1;
			LoadCurrent ();
		}

		public bool Back ()
		{
			if (!CanGoBack)
				return false;
			current--;
			LoadCurrent ();
			return true;
		}

		public bool Forward ()
		{
			if (!CanGoForward)
				return false;
			current++;
			LoadCurrent ();
			return true;
		}

		public void Reload ()
		{
			if (current >= 0)
				LoadCurrent ();
		}

		public void Reload (ReloadOption option) { Reload (); }
		public bool CanGoBack { get { return current > 0; } }
		public bool CanGoForward { get { return current < history.Count - 1; } }
		public int HistoryCount { get { return history.Count; } }

		void LoadCurrent ()
		{
			string uri = history [current];
			LoadStartedEventArgs started = new LoadStartedEventArgs (uri, String.Empty);
			if (LoadStarted != null)
				LoadStarted (this, started);
			if (started.Cancel)
				return;
			if (LoadCommited != null)
				LoadCommited (this, new LoadCommitedEventArgs (uri));
			if (LoadFinished != null)
				LoadFinished (this, new LoadFinishedEventArgs (uri));
		}

		/// <summary>
		/// These overloads, Home, Stop and the Render methods do nothing here, and Go with
		/// LoadFlags records no history; a real engine would move through history, load the home
		/// page, halt a load or draw the content.
		/// </summary>
		public void Go (int index) { }
		public void Go (int index, bool relative) { }
		public void Go (string url, LoadFlags flags) { }
		public void Home () { }
		public void Stop () { }
		public void Activate () { }
		public void Deactivate () { }
		public void ExecuteScript (string script) { }
		public void FocusIn (FocusOption focus) { }
		public void FocusOut () { }
		public void Render (byte [] data) { }
		public void Render (string html) { }
		public void Render (string html, string uri, string contentType) { }
		public void Resize (int width, int height) { }
		public void Shutdown () { }

		public event AlertEventHandler Alert;
		public event ContextMenuEventHandler ContextMenuShown;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event EventHandler Focus;
		public event NodeEventHandler KeyDown;
		public event NodeEventHandler KeyPress;
		public event NodeEventHandler KeyUp;
		public event LoadCommitedEventHandler LoadCommited;
		public event LoadFinishedEventHandler LoadFinished;
		public event LoadStartedEventHandler LoadStarted;
		public event NodeEventHandler MouseClick;
		public event NodeEventHandler MouseDoubleClick;
		public event NodeEventHandler MouseDown;
		public event NodeEventHandler MouseEnter;
		public event NodeEventHandler MouseLeave;
		public event NodeEventHandler MouseMove;
		public event NodeEventHandler MouseUp;
		public event NavigationRequestedEventHandler NavigationRequested;
		public event ProgressChangedEventHandler ProgressChanged;
		public event SecurityChangedEventHandler SecurityChanged;
		public event StatusChangedEventHandler StatusChanged;
	}
}
