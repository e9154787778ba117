/*
 * Fills a page's form fields from name=value arguments, then prints each field's state. Main looks
 * up every element under a name with item and hands each to Set, which writes text or picks the
 * matching option or radio button. Describe then formats the elements in collection order.
 * Arguments apply in order, so a later one for a name overrides an earlier one.
 */
namespace mshtml.Example
{
    using System;
    using mshtml.Stubs;

    /// <summary>
    /// Sets a page's form fields by name through the mshtml interfaces, then prints every field:
    /// example.exe name=value ... The page is the stand-in of stubs/.
    /// </summary>
    internal static class Program
    {
        private static void Main(string[] args)
        {
            IHTMLElementCollection page = new ElementCollection()
                .Add("name", new InputText())
                .Add("comment", new TextArea())
                .Add("pref", new Option { innerText = "Tokyo" })
                .Add("pref", new Option { innerText = "Osaka" })
                .Add("sex", new OptionButton { value = "male" })
                .Add("sex", new OptionButton { value = "female" });

            foreach (string arg in args)
            {
                // Splitting into at most two parts keeps any later '=' in the value, so "a=b=c"
                // gives name a and value b=c; with no '=' the value is empty.
                string[] pair = arg.Split(new[] { '=' }, 2);
                string name = pair[0], value = pair.Length > 1 ? pair[1] : "";
                object field = page.item(name, 0);
                if (field == null)
                {
                    Console.WriteLine("not on the page: " + name);
                }
                // A select's options and a radio group stand under one name, one element an index.
                for (int i = 1; field != null; field = page.item(name, i++))
                {
                    // Index 0 came from the lookup above, and the loop then reads 1, 2 and so on
                    // until item returns null, so "pref=Osaka" sets Tokyo, then Osaka, and stops
                    // at index 2.
                    Set(field, value);
                }
            }
            foreach (object field in page)
            {
                Console.WriteLine(Describe(field));
            }
        }

        private static void Set(object field, string value)
        {
            if (field is DispIHTMLInputTextElement input)
            {
                input.value = value;
                input.scrollIntoView();
            }
            else if (field is DispHTMLTextAreaElement area)
            {
                area.value = value;
                area.scrollIntoView();
            }
            else if (field is DispHTMLOptionElement option)
            {
                // Every option under the name is assigned, not just the match, so a non-matching
                // option is deselected.
                option.selected = option.innerText == value;
                if (option.selected) option.scrollIntoView();
            }
            else if (field is DispIHTMLOptionButtonElement button)
            {
                button.@checked = button.value == value;
                if (button.@checked) button.scrollIntoView();
            }
        }

        private static string Describe(object field)
        {
            if (field is DispIHTMLInputTextElement input) return "text input: " + input.value;
            if (field is DispHTMLTextAreaElement area) return "text area: " + area.value;
            if (field is DispHTMLOptionElement option) return "option " + option.innerText + (option.selected ? ": selected" : "");
            // A field that is none of the three types above is cast to a radio button, and any
            // other type throws InvalidCastException.
            DispIHTMLOptionButtonElement button = (DispIHTMLOptionButtonElement)field;
            return "radio " + button.value + (button.@checked ? ": checked" : "");
        }
    }
}
