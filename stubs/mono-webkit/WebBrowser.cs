// Stand-in for the web engine that Mono's WebBrowser control loads from an assembly named
// mono-webkit when MONO_BROWSER_ENGINE=webkit: Debian packages no engine for the control. It draws
// nothing. Go reads the page at an address with the framework's WebClient, keeps the history for
// Back and Forward, and raises the load events before it returns, so that the control's Navigate,
// Url, DocumentTitle, DocumentText and events work. Every other member does nothing.
using System;
using System.Collections.Generic;
using System.Net;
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

        public bool Load(IntPtr handle, int width, int height) => true;
        public IDocument Document => page;
        public INavigation Navigation => this;
        public bool Initialized => true;

        public void Go(string url)
        {
            Uri uri;
            if (!Uri.TryCreate(url, UriKind.Absolute, out uri) && !Uri.TryCreate("http://" + url, UriKind.Absolute, out uri))
                return;
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(uri.AbsoluteUri);
            Open(++current);
        }

        public void Go(string url, LoadFlags flags) => Go(url);
        public bool Back() => CanGoBack && Open(--current);
        public bool Forward() => CanGoForward && Open(++current);
        public void Reload() { if (current >= 0) Open(current); }
        public void Reload(ReloadOption option) => Reload();
        public bool CanGoBack => current > 0;
        public bool CanGoForward => current < history.Count - 1;
        public int HistoryCount => history.Count;

        // Loads history[index]; a page that fails to load shows the error's message, as a browser
        // shows an error page.
        bool Open(int index)
        {
            string url = history[index], text;
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, ""));
            try
            {
                using (var client = new WebClient())
                    text = client.DownloadString(url);
            }
            catch (System.Exception e)
            {
                text = e.Message;
            }
            page = new Page(url, text);
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            // Progress is raised once, already complete, with the text's length in characters as
            // both values, where a real engine reports it in steps while the page loads.
            ProgressChanged?.Invoke(this, new ProgressChangedEventArgs(text.Length, text.Length));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
            return true;
        }

        public void Stop() { }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Home() { }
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
        public bool Offline { get; set; }
        public IWindow Window => null;

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event LoadStartedEventHandler LoadStarted;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }

    // The loaded page: the document and its root element at once. Url, Title and OuterHTML (the
    // page's text) are read; the rest is empty.
    class Page : IDocument, IElement
    {
        readonly string text;

        public Page(string url, string text)
        {
            Url = url;
            this.text = text;
            // The title is the trimmed inner text of the first title tag, found by a
            // case-insensitive regex that spans lines, with entities left undecoded, unlike a DOM
            // title; a page with no title tag gets an empty string.
            Title = Regex.Match(text, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase | RegexOptions.Singleline).Groups[1].Value.Trim();
        }

        public string Url { get; }
        public string Title { get; set; }
        public string OuterHTML { get => text; set { } }
        public IElement DocumentElement => this;

        public IAttribute CreateAttribute(string name) => null;
        public IElement CreateElement(string tagName) => null;
        public IElement GetElement(int x, int y) => null;
        public IElement GetElementById(string id) => null;
        public IElementCollection GetElementsByTagName(string id) => null;
        public string InvokeScript(string script) => null;
        public void Write(string text) { }
        public IElement Active => null;
        public string ActiveLinkColor { get; set; }
        public IElementCollection Anchors => null;
        public IElementCollection Applets => null;
        public string BackColor { get; set; }
        public string Background { get; set; }
        public IElement Body => null;
        public string Charset { get; set; }
        public string Cookie { get; set; }
        public IDocumentType DocType => null;
        public string Domain => null;
        public string ForeColor { get; set; }
        public IElementCollection Forms => null;
        public IElementCollection Images => null;
        public IDOMImplementation Implementation => null;
        public string LinkColor { get; set; }
        public IElementCollection Links => null;
        public IStylesheetList Stylesheets => null;
        public string VisitedLinkColor { get; set; }
        public IWindow Window => null;
        public event EventHandler LoadStopped;

        public IElement AppendChild(IElement child) => null;
        public void Blur() { }
        public void Focus() { }
        public string GetAttribute(string name) => null;
        public bool HasAttribute(string name) => false;
        public void ScrollIntoView(bool alignWithTop) { }
        public void SetAttribute(string name, string value) { }
        public IElementCollection All => null;
        public IElementCollection Children => null;
        public int ClientHeight => 0;
        public int ClientWidth => 0;
        public System.IO.Stream ContentStream => null;
        public bool Disabled { get; set; }
        public string InnerHTML { get; set; }
        public string InnerText { get; set; }
        public int OffsetHeight => 0;
        public int OffsetLeft => 0;
        public IElement OffsetParent => null;
        public int OffsetTop => 0;
        public int OffsetWidth => 0;
        public string OuterText { get; set; }
        public int ScrollHeight => 0;
        public int ScrollLeft { get; set; }
        public int ScrollTop { get; set; }
        public int ScrollWidth => 0;
        public string Style { get; set; }
        public int TabIndex { get; set; }
        public string TagName => null;

        public INode AppendChild(INode child) => null;
        public void AttachEventHandler(string eventName, Delegate handler) { }
        public void AttachEventHandler(string eventName, EventHandler handler) { }
        public void DetachEventHandler(string eventName, Delegate handler) { }
        public void DetachEventHandler(string eventName, EventHandler handler) { }
        public void FireEvent(string eventName) { }
        public INode InsertBefore(INode newChild, INode refChild) => null;
        public INode RemoveChild(INode child) => null;
        public INode ReplaceChild(INode newChild, INode oldChild) => null;
        public IntPtr AccessibleObject => IntPtr.Zero;
        public IAttributeCollection Attributes => null;
        public INodeList ChildNodes => null;
        public INode FirstChild => null;
        public INode LastChild => null;
        public string LocalName => null;
        public INode Next => null;
        public IDocument Owner => null;
        public INode Parent => null;
        public INode Previous => null;
        public NodeType Type => NodeType.Document;
        public string Value { get; set; }
        public event NodeEventHandler Click, DoubleClick, KeyDown, KeyPress, KeyUp, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseOver, MouseUp, OnBlur, OnFocus;
    }
}
