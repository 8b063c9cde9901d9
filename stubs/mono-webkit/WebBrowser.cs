// A stand-in page engine, not a real browser engine. Mono's System.Windows.Forms.WebBrowser needs
// an engine behind it and Debian ships none; with MONO_BROWSER_ENGINE=webkit Mono loads the
// assembly mono-webkit and creates Mono.WebKit.WebBrowser, which this file is. It loads about:blank,
// file: and http: addresses for real, keeps a history for Back and Forward, parses each page into
// its elements (tag name, attributes, text), tracks the active element and the status text, and
// turns a click on a link into a navigation or, for target="_blank", a new-window request. It runs
// no script and applies no style: it shows the page's plain text, with the page's links as links
// that a user clicks, and raises the control's DocumentTitleChanged when the page's title has
// changed.
// Members that nothing calls throw.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Reflection;
using System.Text;
using System.Text.RegularExpressions;
using Exception = System.Exception;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        IntPtr handle;
        Document document;
        System.Windows.Forms.LinkLabel view;
        string title = "";
        readonly List<Uri> history = new List<Uri>();
        int index = -1;

        internal static Exception Unused() { return new NotSupportedException("not part of the stand-in engine"); }

        public bool Load(IntPtr handle, int width, int height) { this.handle = handle; return true; }
        public bool Initialized { get { return handle != IntPtr.Zero; } }
        public IDocument Document { get { return document; } }
        public INavigation Navigation { get { return this; } }

        // The page's view docks itself, so the control's focus, visibility and size changes need no
        // work here.
        public void Shutdown() { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }

        /// <summary>
        /// Go fetches, parses and shows the page before it returns, so LoadStarted, LoadCommited
        /// and LoadFinished are all raised during the call. A WebKit engine only starts the load
        /// here and finishes it after Go has returned.
        /// </summary>
        public void Go(string url)
        {
            string address = string.IsNullOrEmpty(url) ? "about:blank" : url.Trim();
            if (!address.Contains("://") && !address.StartsWith("about:", StringComparison.OrdinalIgnoreCase))
                address = "http://" + address;
            Uri uri;
            if (!Uri.TryCreate(address, UriKind.Absolute, out uri))
                return;
            history.RemoveRange(index + 1, history.Count - index - 1);
            history.Add(uri);
            index = history.Count - 1;
            Show(uri);
        }

        public void Go(string url, LoadFlags flags) { Go(url); }

        public bool Back()
        {
            if (index <= 0) return false;
            Show(history[--index]);
            return true;
        }

        public bool Forward()
        {
            if (index >= history.Count - 1) return false;
            Show(history[++index]);
            return true;
        }

        public void Reload() { Reload(ReloadOption.None); }
        // As in the engine the program was written for, a reload raises no navigation events: Mono
        // calls Refresh, and so Reload, on every slot whenever the window is disabled for a dialog.
        public void Reload(ReloadOption option) { if (index >= 0) Show(history[index], false); }
        // Pages load at once inside Go, so there is never a load in progress to stop.
        public void Stop() { }
        public bool CanGoBack { get { return index > 0; } }
        public bool CanGoForward { get { return index < history.Count - 1; } }
        public int HistoryCount { get { return history.Count; } }

        void Show(Uri uri, bool navigation = true)
        {
            string address = uri.AbsoluteUri;
            if (navigation && LoadStarted != null) LoadStarted(this, new LoadStartedEventArgs(address, ""));
            document = new Document(this, address, Fetch(uri));
            if (navigation && LoadCommited != null) LoadCommited(this, new LoadCommitedEventArgs(address));
            if (LoadFinished != null) LoadFinished(this, new LoadFinishedEventArgs(address));
            // Mono fills the control's DocumentTitle only once its Document has been read.
            var control = System.Windows.Forms.Control.FromHandle(handle) as System.Windows.Forms.WebBrowser;
            if (control == null) return;
            control.Document.ToString();
            // Mono's control never raises DocumentTitleChanged itself.
            if (document.Title != title)
            {
                title = document.Title;
                typeof(System.Windows.Forms.WebBrowser).GetMethod("OnDocumentTitleChanged", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(control, new object[] { EventArgs.Empty });
            }
            // The only drawing the stand-in does: the page's plain text, its links as links.
            if (view == null)
            {
                view = new System.Windows.Forms.LinkLabel { AutoSize = true, UseMnemonic = false };
                view.LinkClicked += (sender, e) => Click((Element)e.Link.LinkData);
                var scroll = new System.Windows.Forms.Panel { AutoScroll = true, Dock = System.Windows.Forms.DockStyle.Fill };
                scroll.Controls.Add(view);
                control.Controls.Add(scroll);
            }
            var links = new List<Tuple<Element, int, int>>();
            view.Text = document.PlainText(links);
            view.Links.Clear();
            // Mono's LinkLabel keeps the index of the link last focused or pressed when its links
            // change, and reads it when it loses the focus or is pressed again.
            typeof(System.Windows.Forms.LinkLabel).GetField("focused_index", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(view, -1);
            int end = 0;
            // Links that overlap one before them (a link inside a link) are left plain.
            foreach (var link in links)
                if (link.Item2 >= end && link.Item3 > 0)
                {
                    view.Links.Add(link.Item2, link.Item3, link.Item1);
                    end = link.Item2 + link.Item3;
                }
        }

        static string Fetch(Uri uri)
        {
            try
            {
                switch (uri.Scheme)
                {
                    case "about":
                        return "";
                    case "file":
                        return File.ReadAllText(uri.LocalPath);
                    case "http":
                    case "https":
                        using (var client = new WebClient { Encoding = Encoding.UTF8 })
                            return client.DownloadString(uri);
                    default:
                        throw new NotSupportedException("The scheme " + uri.Scheme + " is not supported.");
                }
            }
            catch (Exception e)
            {
                // Like a browser's error page: the address stays, the page tells what went wrong.
                return "<html><head><title>" + WebUtility.HtmlEncode(uri.ToString()) + "</title></head><body>" + WebUtility.HtmlEncode(e.Message) + "</body></html>";
            }
        }

        // A user's click on an element: it becomes the active element, and a link either asks for
        // a new window (target="_blank") or is followed.
        internal void Click(Element element)
        {
            document.Active = element;
            string href = element.GetAttribute("href");
            if (href == "") return;
            if (StatusChanged != null) StatusChanged(this, new StatusChangedEventArgs(href, 0));
            if (string.Equals(element.GetAttribute("target"), "_blank", StringComparison.OrdinalIgnoreCase))
            {
                if (CreateNewWindow != null) CreateNewWindow(this, new CreateNewWindowEventArgs(false));
                return;
            }
            Go(href);
        }

        public IWindow Window { get { throw Unused(); } }
        public bool Offline { get { throw Unused(); } set { throw Unused(); } }
        public void Render(byte[] data) { throw Unused(); }
        public void Render(string html) { throw Unused(); }
        public void Render(string html, string uri, string contentType) { throw Unused(); }
        /// <summary>
        /// Running script throws here, where a WebKit engine would run the script in the page.
        /// </summary>
        public void ExecuteScript(string script) { throw Unused(); }
        public void Home() { throw Unused(); }
        public void Go(int index) { throw Unused(); }
        public void Go(int index, bool relative) { throw Unused(); }

        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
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
    }

    // The members of a DOM node that the program never reaches.
    public abstract class Node : INode
    {
        public virtual void FireEvent(string eventName) { throw WebBrowser.Unused(); }
        public INode InsertBefore(INode newChild, INode refChild) { throw WebBrowser.Unused(); }
        public INode ReplaceChild(INode newChild, INode oldChild) { throw WebBrowser.Unused(); }
        public INode RemoveChild(INode child) { throw WebBrowser.Unused(); }
        public INode AppendChild(INode child) { throw WebBrowser.Unused(); }
        public void AttachEventHandler(string eventName, EventHandler handler) { throw WebBrowser.Unused(); }
        public void DetachEventHandler(string eventName, EventHandler handler) { throw WebBrowser.Unused(); }
        public void AttachEventHandler(string eventName, Delegate handler) { throw WebBrowser.Unused(); }
        public void DetachEventHandler(string eventName, Delegate handler) { throw WebBrowser.Unused(); }
        public IAttributeCollection Attributes { get { throw WebBrowser.Unused(); } }
        public INodeList ChildNodes { get { throw WebBrowser.Unused(); } }
        public INode FirstChild { get { throw WebBrowser.Unused(); } }
        public INode LastChild { get { throw WebBrowser.Unused(); } }
        public string LocalName { get { throw WebBrowser.Unused(); } }
        public INode Next { get { throw WebBrowser.Unused(); } }
        public IDocument Owner { get { throw WebBrowser.Unused(); } }
        public INode Parent { get { throw WebBrowser.Unused(); } }
        public INode Previous { get { throw WebBrowser.Unused(); } }
        public NodeType Type { get { throw WebBrowser.Unused(); } }
        public string Value { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public IntPtr AccessibleObject { get { throw WebBrowser.Unused(); } }
        public event NodeEventHandler Click, DoubleClick, KeyDown, KeyPress, KeyUp, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseOver, MouseUp, OnFocus, OnBlur;
    }

    // Document.All and Element.All: the elements in document order.
    public class ElementList : ArrayList, IElementCollection
    {
        public ElementList(IEnumerable<Element> elements) : base(elements.ToList()) { }
        IElement IElementCollection.this[int i] { get { return (IElement)this[i]; } set { this[i] = value; } }
        INode INodeList.this[int i] { get { return (INode)this[i]; } set { this[i] = value; } }
    }

    public class Document : Node, IDocument
    {
        static readonly Regex Tag = new Regex(@"<!--.*?-->|<(/?)([A-Za-z][A-Za-z0-9]*)((?:[^>""']|""[^""]*""|'[^']*')*)>", RegexOptions.Singleline);
        static readonly Regex Attribute = new Regex(@"([^\s=/]+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>]+)))?");
        // What is not shown as text: scripts, style sheets and comments.
        internal static readonly Regex Hidden = new Regex(@"<(script|style)\b.*?</\1\s*>|<!--.*?-->", RegexOptions.Singleline | RegexOptions.IgnoreCase);
        static readonly string[] Empty = { "AREA", "BASE", "BR", "COL", "EMBED", "HR", "IMG", "INPUT", "LINK", "META", "PARAM", "SOURCE", "TRACK", "WBR" };

        readonly WebBrowser engine;
        readonly string url;
        internal readonly string Source;
        readonly List<Element> elements = new List<Element>();
        IElement active;

        public Document(WebBrowser engine, string url, string html)
        {
            this.engine = engine;
            this.url = url;
            Source = Regex.IsMatch(html, "<html", RegexOptions.IgnoreCase) ? html : "<html>" + html + "</html>";
            var open = new Stack<Element>();
            int position = 0;
            for (Match m; (m = Tag.Match(Source, position)).Success; )
            {
                position = m.Index + m.Length;
                if (m.Groups[2].Length == 0) continue;
                string name = m.Groups[2].Value.ToUpperInvariant();
                if (m.Groups[1].Length > 0)
                {
                    if (!open.Any(e => e.TagName == name)) continue;
                    Element closed;
                    do { closed = open.Pop(); closed.End(m.Index, position); } while (closed.TagName != name);
                    continue;
                }
                var element = new Element(this, name, m.Index, position, open.Count > 0 ? open.Peek() : null);
                foreach (Match a in Attribute.Matches(m.Groups[3].Value))
                    element.AttributeValues[a.Groups[1].Value] = WebUtility.HtmlDecode(a.Groups[2].Value + a.Groups[3].Value + a.Groups[4].Value);
                elements.Add(element);
                if (Empty.Contains(name) || m.Groups[3].Value.EndsWith("/"))
                    element.End(position, position);
                else if (name == "SCRIPT" || name == "STYLE")
                {
                    // Their text is not markup: the element runs to its closing tag.
                    int close = Source.IndexOf("</" + name, position, StringComparison.OrdinalIgnoreCase);
                    if (close < 0) close = Source.Length;
                    int after = Source.IndexOf('>', close);
                    position = after < 0 ? Source.Length : after + 1;
                    element.End(close, position);
                }
                else
                    open.Push(element);
            }
            while (open.Count > 0) open.Pop().End(Source.Length, Source.Length);
        }

        // The body's text with a line for each block, as it would read on screen; links gets each
        // link with an href, with where its text starts in that text and its length.
        internal string PlainText(List<Tuple<Element, int, int>> links)
        {
            var body = (Element)(Body ?? DocumentElement);
            var anchors = body.All.Cast<Element>().Where(e => e.TagName == "A" && e.HasAttribute("href")).ToList();
            // Each link's start and the end of its text are marked, last first so that the places
            // before them stay where they are.
            var html = new StringBuilder(body.InnerHTML);
            foreach (var mark in anchors.Select(a => Tuple.Create(a.start, '\u0001')).Concat(anchors.Select(a => Tuple.Create(a.innerEnd, '\u0002'))).OrderByDescending(m => m.Item1))
                html.Insert(mark.Item1 - body.innerStart, mark.Item2);
            string text = Hidden.Replace(html.ToString(), "");
            text = Regex.Replace(text, @"<(br|/?p|/?div|/?h\d|/?li|/?ul|/?tr)\b[^>]*>", "\n", RegexOptions.IgnoreCase);
            text = WebUtility.HtmlDecode(Regex.Replace(text, "<[^>]*>", ""));
            text = string.Join("\r\n", text.Split('\n').Select(line => Regex.Replace(line, @"\s+", " ").Trim()).Where(line => line != ""));
            var plain = new StringBuilder();
            var open = new Stack<Tuple<Element, int>>();
            int next = 0;
            foreach (char c in text)
                if (c == '\u0001') open.Push(Tuple.Create(anchors[next++], plain.Length));
                else if (c == '\u0002') { var a = open.Pop(); links.Add(Tuple.Create(a.Item1, a.Item2, plain.Length - a.Item2)); }
                else plain.Append(c);
            return plain.ToString();
        }

        internal WebBrowser Engine { get { return engine; } }
        public string Url { get { return url; } }
        public IElement DocumentElement { get { return elements.FirstOrDefault(e => e.TagName == "HTML") ?? elements.FirstOrDefault(); } }
        public IElement Body { get { return elements.FirstOrDefault(e => e.TagName == "BODY"); } }
        public IElement Active { get { return active ?? Body ?? DocumentElement; } internal set { active = value; } }
        public string Title
        {
            get { var title = elements.FirstOrDefault(e => e.TagName == "TITLE"); return title == null ? "" : title.InnerText; }
            set { throw WebBrowser.Unused(); }
        }
        public IElement GetElementById(string id) { return elements.FirstOrDefault(e => e.GetAttribute("id") == id); }

        public IAttribute CreateAttribute(string name) { throw WebBrowser.Unused(); }
        public IElement CreateElement(string tagName) { throw WebBrowser.Unused(); }
        public IElement GetElement(int x, int y) { throw WebBrowser.Unused(); }
        public IElementCollection GetElementsByTagName(string id) { throw WebBrowser.Unused(); }
        public void Write(string text) { throw WebBrowser.Unused(); }
        public string InvokeScript(string script) { throw WebBrowser.Unused(); }
        public string ActiveLinkColor { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public IElementCollection Anchors { get { throw WebBrowser.Unused(); } }
        public IElementCollection Applets { get { throw WebBrowser.Unused(); } }
        public string Background { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public string BackColor { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public string Charset { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public string Cookie { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public IDocumentType DocType { get { throw WebBrowser.Unused(); } }
        public string Domain { get { throw WebBrowser.Unused(); } }
        public string ForeColor { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public IElementCollection Forms { get { throw WebBrowser.Unused(); } }
        public IElementCollection Images { get { throw WebBrowser.Unused(); } }
        public IDOMImplementation Implementation { get { throw WebBrowser.Unused(); } }
        public string LinkColor { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public IElementCollection Links { get { throw WebBrowser.Unused(); } }
        public IStylesheetList Stylesheets { get { throw WebBrowser.Unused(); } }
        public string VisitedLinkColor { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public IWindow Window { get { throw WebBrowser.Unused(); } }
        public event EventHandler LoadStopped;
    }

    public class Element : Node, IElement
    {
        readonly Document owner;
        readonly Element parent;
        readonly List<Element> children = new List<Element>();
        internal readonly int start, innerStart;
        internal int innerEnd;
        int end;
        internal readonly Dictionary<string, string> AttributeValues = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);

        public Element(Document owner, string tagName, int start, int innerStart, Element parent)
        {
            this.owner = owner;
            TagName = tagName;
            this.start = start;
            this.innerStart = innerStart;
            this.parent = parent;
            if (parent != null) parent.children.Add(this);
        }

        internal void End(int innerEnd, int end) { this.innerEnd = innerEnd; this.end = end; }

        public string TagName { get; private set; }
        public IElementCollection All { get { return new ElementList(Descendants()); } }
        IEnumerable<Element> Descendants() { return children.SelectMany(c => new[] { c }.Concat(c.Descendants())); }
        public string OuterHTML { get { return owner.Source.Substring(start, end - start); } set { throw WebBrowser.Unused(); } }
        public string InnerHTML { get { return owner.Source.Substring(innerStart, innerEnd - innerStart); } set { throw WebBrowser.Unused(); } }
        public string InnerText
        {
            get
            {
                string text = Document.Hidden.Replace(InnerHTML, "");
                text = TagName == "SCRIPT" || TagName == "STYLE" ? text : Regex.Replace(text, "<[^>]*>", " ");
                return Regex.Replace(WebUtility.HtmlDecode(text), @"\s+", " ").Trim();
            }
            set { throw WebBrowser.Unused(); }
        }

        // An absent attribute reads as "", and href as the absolute address it leads to, as in
        // the engine the program was written for.
        public string GetAttribute(string name)
        {
            string value;
            if (!AttributeValues.TryGetValue(name, out value)) return "";
            Uri target;
            if (name.Equals("href", StringComparison.OrdinalIgnoreCase) && Uri.TryCreate(new Uri(owner.Url), value, out target)) return target.AbsoluteUri;
            return value;
        }

        public bool HasAttribute(string name) { return AttributeValues.ContainsKey(name); }
        public void SetAttribute(string name, string value) { AttributeValues[name] = value; }
        public string Style { get { return GetAttribute("style"); } set { SetAttribute("style", value); } }

        public override void FireEvent(string eventName)
        {
            if (eventName == "click" || eventName == "onclick") owner.Engine.Click(this);
        }

        public IElement AppendChild(IElement child) { throw WebBrowser.Unused(); }
        public void Blur() { throw WebBrowser.Unused(); }
        public void Focus() { throw WebBrowser.Unused(); }
        public IElementCollection GetElementsByTagName(string id) { throw WebBrowser.Unused(); }
        public void ScrollIntoView(bool alignWithTop) { throw WebBrowser.Unused(); }
        public IElementCollection Children { get { throw WebBrowser.Unused(); } }
        public int ClientWidth { get { throw WebBrowser.Unused(); } }
        public int ClientHeight { get { throw WebBrowser.Unused(); } }
        public int ScrollHeight { get { throw WebBrowser.Unused(); } }
        public int ScrollWidth { get { throw WebBrowser.Unused(); } }
        public int ScrollLeft { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public int ScrollTop { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public int OffsetHeight { get { throw WebBrowser.Unused(); } }
        public int OffsetWidth { get { throw WebBrowser.Unused(); } }
        public int OffsetLeft { get { throw WebBrowser.Unused(); } }
        public int OffsetTop { get { throw WebBrowser.Unused(); } }
        public IElement OffsetParent { get { throw WebBrowser.Unused(); } }
        public string OuterText { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public int TabIndex { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public bool Disabled { get { throw WebBrowser.Unused(); } set { throw WebBrowser.Unused(); } }
        public Stream ContentStream { get { throw WebBrowser.Unused(); } }
    }
}
