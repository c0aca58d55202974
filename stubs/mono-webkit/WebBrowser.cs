// Stand-in for a page engine of Mono's WebBrowser control (the real ones, Gecko through gluezilla
// or WebKit, are not to be had here). Mono loads it by partial name "mono-webkit" when
// MONO_BROWSER_ENGINE=webkit. It reads pages (http, https, file) with WebClient, keeps the history
// and raises the load events; it draws nothing. Members nothing calls throw NotSupportedException.
using System;
using System.Collections.Generic;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        int current = -1;
        Page page;

        internal static System.Exception No()
        {
            return new NotSupportedException("The page engine stand-in does not do this.");
        }

        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;

        // Reads the page and makes it the current document, then raises the load events.
        void Open(string url)
        {
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, ""));
            page = new Page(url, Read(url));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        static string Read(string url)
        {
            if (url == "about:blank")
                return "";
            try {
                using (var client = new WebClient()) {
                    client.Encoding = Encoding.UTF8;
                    return client.DownloadString(url);
                }
            } catch (System.Exception) {
                // A page that fails to load becomes an empty page.
                return "";
            }
        }

        void OpenAt(int index)
        {
            current = index;
            Open(history[current]);
        }

        // INavigation
        public void Go(string url)
        {
            if (string.IsNullOrEmpty(url))
                return;
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(url);
            OpenAt(history.Count - 1);
        }

        public void Go(string url, LoadFlags flags) { Go(url); }

        public bool Back()
        {
            if (!CanGoBack)
                return false;
            OpenAt(current - 1);
            return true;
        }

        public bool Forward()
        {
            if (!CanGoForward)
                return false;
            OpenAt(current + 1);
            return true;
        }

        public void Home() { Go("about:blank"); }

        public void Reload()
        {
            if (current >= 0)
                OpenAt(current);
        }

        public void Reload(ReloadOption option) { Reload(); }

        /// <summary>
        /// Stop does nothing in this stub, unlike a real engine, which cancels a load in progress;
        /// here Open reads each page to the end before it returns.
        /// </summary>
        public void Stop() { }

        public bool CanGoBack { get { return current > 0; } }
        public bool CanGoForward { get { return current < history.Count - 1; } }
        public int HistoryCount { get { return history.Count; } }
        public void Go(int index) { throw No(); }
        public void Go(int index, bool relative) { throw No(); }

        // IWebBrowser
        public bool Load(IntPtr handle, int width, int height) { return true; }
        public void Shutdown() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public bool Initialized { get { return true; } }
        public IDocument Document { get { return page; } }
        public INavigation Navigation { get { return this; } }
        public bool Offline { get; set; }
        public IWindow Window { get { throw No(); } }
        public void ExecuteScript(string script) { throw No(); }
        public void Render(byte[] data) { throw No(); }
        public void Render(string html) { throw No(); }
        public void Render(string html, string uri, string contentType) { throw No(); }

        // Nothing here raises these.
        public event AlertEventHandler Alert { add { } remove { } }
        public event ContextMenuEventHandler ContextMenuShown { add { } remove { } }
        public event CreateNewWindowEventHandler CreateNewWindow { add { } remove { } }
        public event EventHandler Focus { add { } remove { } }
        public event NodeEventHandler KeyDown { add { } remove { } }
        public event NodeEventHandler KeyPress { add { } remove { } }
        public event NodeEventHandler KeyUp { add { } remove { } }
        public event NodeEventHandler MouseClick { add { } remove { } }
        public event NodeEventHandler MouseDoubleClick { add { } remove { } }
        public event NodeEventHandler MouseDown { add { } remove { } }
        public event NodeEventHandler MouseEnter { add { } remove { } }
        public event NodeEventHandler MouseLeave { add { } remove { } }
        public event NodeEventHandler MouseMove { add { } remove { } }
        public event NodeEventHandler MouseUp { add { } remove { } }
        public event NavigationRequestedEventHandler NavigationRequested { add { } remove { } }
        public event ProgressChangedEventHandler ProgressChanged { add { } remove { } }
        public event SecurityChangedEventHandler SecurityChanged { add { } remove { } }
        public event StatusChangedEventHandler StatusChanged { add { } remove { } }
    }
}
