// Stand-in for the browser's page elements, not the browser: the engine that hands these objects in
// through COM is not on this machine. Each element keeps what is set on it, and the collection holds
// the elements under their names, so that a caller of the mshtml interfaces runs here.
namespace mshtml.Stubs
{
    using System.Collections;
    using System.Collections.Generic;
    using System.Linq;

    public abstract class Element
    {
        internal string Name;

        // A page with no view: there is nothing to scroll.
        public void scrollIntoView(object varargStart) { }
    }

    public class InputText : Element, DispIHTMLInputTextElement
    {
        public string value { get; set; }
    }

    public class TextArea : Element, DispHTMLTextAreaElement
    {
        public string value { get; set; }
    }

    public class Option : Element, DispHTMLOptionElement
    {
        public string innerText { get; set; }
        public bool selected { get; set; }
    }

    public class OptionButton : Element, DispIHTMLOptionButtonElement
    {
        public string value { get; set; }
        public bool @checked { get; set; }
    }

    public class ElementCollection : IHTMLElementCollection
    {
        private readonly List<Element> elements = new List<Element>();

        public ElementCollection Add(string name, Element element)
        {
            element.Name = name;
            elements.Add(element);
            return this;
        }

        /// <summary>
        /// The index-th element held under name (the first where index is missing), or null.
        /// </summary>
        public object item(object name, object index)
        {
            return elements.Where(e => e.Name == (string)name).ElementAtOrDefault(index is int i ? i : 0);
        }

        public IEnumerator GetEnumerator()
        {
            return elements.GetEnumerator();
        }
    }
}
