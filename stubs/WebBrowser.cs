// Stand-in for the web engine that Mono's WebBrowser loads when MONO_BROWSER_ENGINE=webkit.
// It draws nothing and fetches nothing: Navigation.Go(url) only raises LoadStarted, LoadCommited
// and LoadFinished for that url, which Mono turns into Navigating, Navigated and DocumentCompleted.
// Written in C#, not Visual Basic, because Visual Basic cannot declare the event CreateNewWindow,
// whose delegate returns Boolean (BC31084).
using System;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67
namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        public bool Load(IntPtr handle, int width, int height) { return true; }
        public bool Initialized { get { return false; } }
        public INavigation Navigation { get { return this; } }
        public IDocument Document { get { return null; } }
        public IWindow Window { get { return null; } }
        public bool Offline { get; set; }

        public void Go(string url)
        {
            var started = new LoadStartedEventArgs(url, null);
            if (LoadStarted != null) LoadStarted(this, started);
            if (started.Cancel) return;
            if (LoadCommited != null) LoadCommited(this, new LoadCommitedEventArgs(url));
            if (LoadFinished != null) LoadFinished(this, new LoadFinishedEventArgs(url));
        }

        /// <summary>
        /// Unlike Go(url) above, this overload ignores both arguments and raises no load events,
        /// whereas a real engine would load the url here.
        /// </summary>
        public void Go(string url, LoadFlags flags) { }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        /// <summary>
        /// No history is kept, so Back and Forward return false, and CanGoBack, CanGoForward and
        /// HistoryCount stay false or zero even after Go(url) has raised its events.
        /// </summary>
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public int HistoryCount { get { return 0; } }

        public void Activate() { }
        public void Deactivate() { }
        public void ExecuteScript(string script) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void Resize(int width, int height) { }
        public void Shutdown() { }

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
