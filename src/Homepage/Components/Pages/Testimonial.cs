/*
 * Renders a static "What Our Clients Say" section of testimonial cards. The whole HTML string is
 * built once, when the type is first used, by joining the output of TestimonialCard.
 * BuildRenderTree then emits that string on every render.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Forms;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;
using System.Diagnostics.CodeAnalysis;

namespace HomePage.Components.Pages
{
    public class Testimonial : ComponentBase
    {
        /// <summary>
        /// string.Join puts this only between cards, so three cards get two separators and none
        /// trail the last card.
        /// </summary>
        private const string CardSeparator = "\r\n\r\n        \r\n        ";

        /// <summary>
        /// This is static readonly rather than const because it calls TestimonialCard. It is
        /// computed once per process and shared by every instance of the component.
        /// </summary>
        private static readonly string Markup =
            "<section class=\"container mx-auto py-16 px-6 md:px-10 bg-white\">" +
            "<h2 class=\"text-4xl font-bold text-center mb-12 text-gray-800\">\r\n        What Our Clients Say\r\n    </h2>\r\n    " +
            "<div class=\"flex flex-wrap gap-8 justify-center\">" +
            string.Join(CardSeparator,
                TestimonialCard(
                    "Synergy has completely transformed our society's management. The seamless financial transactions and member engagement features are top-notch.",
                    "John Doe",
                    "President, Green Valley Society"),
                TestimonialCard(
                    "Symphony has streamlined our production and inventory management processes, helping us increase efficiency and reduce costs.",
                    "Jane Smith",
                    "CEO, Techno Industries"),
                TestimonialCard(
                    "The support and features provided by ERP Brightline have been a game-changer for our business operations.",
                    "Michael Brown",
                    "CFO, Prime Traders")) +
            "</div></section>";

        [Inject]
        private NavigationManager NavManager { get; set; }
        [Inject]
        private ISnackbar _ISnackbar { get; set; }
        [Inject]
        private IDialogService MudDialogService { get; set; }

        /// <summary>
        /// The markup is added as one markup frame at sequence 0. Blazor does not diff inside it,
        /// so changing any card means editing the strings above.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            builder.AddMarkupContent(0, Markup);
        }

        /// <summary>
        /// The quote, author and role are concatenated into the HTML as they are, with no encoding,
        /// so a '&lt;' or '&amp;' in them is read as markup. Every card uses the same image file;
        /// only the three text arguments differ between cards.
        /// </summary>
        private static string TestimonialCard(string quote, string author, string role)
        {
            return "<div class=\"w-full md:w-80 bg-white p-8 rounded-xl shadow-lg border border-yellow-100 hover:shadow-xl transition-transform transform hover:scale-105\">" +
                "<div class=\"mb-6 text-center\"><img src=\"testimonial1.png\" alt=\"Client Image\" class=\"w-20 h-20 rounded-full mx-auto shadow-sm\"></div>\r\n            " +
                "<blockquote class=\"text-gray-600 mb-6 text-center\"><p>\"" + quote + "\"</p></blockquote>\r\n            " +
                "<div class=\"text-center\"><h5 class=\"text-xl font-semibold text-yellow-600\">" + author + "</h5>\r\n                " +
                "<p class=\"text-gray-500 text-sm\">" + role + "</p></div></div>";
        }
    }
}
