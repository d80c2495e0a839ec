/*
 * Serves the /why-choose-us page. It renders a list of five feature rows beside an image and a
 * contact call-to-action. Feature builds each row's HTML, and string.Join combines the rows into a
 * static string once per process. BuildRenderTree writes that string as a single markup frame. To
 * add a row, add a Feature call; its colour and icon become CSS class names.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using Microsoft.AspNetCore.Components.Web;
using MudBlazor;
using System.Linq;

namespace HomePage.Components.Pages
{
    [Route("/why-choose-us")] 
    public class WhyChooseUs : ComponentBase
    {
        /// <summary>
        /// Only placed between feature rows by string.Join, never after the last one.
        /// </summary>
        private const string FeatureSeparator = "\r\n\r\n                    \r\n                    ";

        /// <summary>
        /// Static readonly because it calls Feature. Any change to a row's text shows up only after
        /// the app restarts, because the string is evaluated once.
        /// </summary>
        private static readonly string Markup =
            "<div class=\"bg-white py-20\"><div class=\"container mx-auto px-4\"><div class=\"text-center mb-16\"><h2 class=\"text-4xl font-bold\">Why Choose Us</h2></div>\r\n\r\n        " +
            "<div class=\"d-flex flex-column flex-lg-row gap-16\"><div class=\"w-100 w-lg-50\"><div class=\"grid gap-6\">" +
            string.Join(FeatureSeparator,
                Feature("blue", "bi-bar-chart-fill", "Expertise", "Extensive experience in ERP Development and support."),
                Feature("green", "bi-tools", "Customization", "Optional customization to meet specific business needs."),
                Feature("yellow", "bi-layers-fill", "Comprehensive Modules", "Covering sales, SCM, manufacturing, Trading, Services..."),
                Feature("purple", "bi-lightbulb-fill", "Innovative Solutions", "Incorporating the latest technology trends."),
                Feature("red", "bi-heart-fill", "Client-Centric Approach", "Focused on delivering exceptional customer experience.")) +
            "</div></div>\r\n\r\n            \r\n            " +
            "<div class=\"w-100 w-lg-50 space-y-8 justify-content-between\"><div class=\"position-relative rounded-3xl overflow-hidden\"><img src=\"WhyChooseUs.png\" alt=\"Why Choose Us\" class=\"w-100 h-auto object-cover\"></div>\r\n\r\n                " +
            "<div class=\"bg-gradient-to-br from-blue-50 to-purple-50 p-6 rounded-2xl\"><h4 class=\"text-lg font-semibold text-gray-900 mb-2\">\r\n                        Ready to Transform Your Business?\r\n                    </h4>\r\n                    " +
            "<p class=\"text-gray-600 mb-4\">\r\n                        Join a host of businesses that have already modernized their operations with our ERP solutions.\r\n                    </p>\r\n                    " +
            "<a class=\"btn btn-primary d-flex align-items-center gap-2 px-4 py-2\" href=\"contactuscreate/#contactus\">\r\n                        Contact Us\r\n                        <i class=\"bi bi-arrow-right\"></i></a>" +
            "</div></div></div></div></div>";

        [Inject]
        private NavigationManager NavManager { get; set; }
        [Inject]
        private ISnackbar _ISnackbar { get; set; }
        [Inject]
        private IDialogService MudDialogService { get; set; }

        /// <summary>
        /// This emits all the page content as one markup frame at sequence 0.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            builder.AddMarkupContent(0, Markup);
        }

        /// <summary>
        /// The color is spliced into two class names. For example, "blue" yields "bg-blue-50
        /// text-blue-600", so it must match a colour name the stylesheet defines. The icon is
        /// appended after "bi ", so "bi-tools" becomes class "bi bi-tools". The title and
        /// description are inserted without HTML encoding.
        /// </summary>
        private static string Feature(string color, string icon, string title, string description)
        {
            return "<div class=\"position-relative overflow-hidden rounded-2xl group\"><div class=\"position-absolute top-0 start-0 end-0 bottom-0 bg-gradient-to-r from-gray-50 to-white\"></div>\r\n                        " +
                "<div class=\"relative p-4\"><div class=\"d-flex align-items-start gap-3\"><div class=\"bg-" + color + "-50 text-" + color + "-600 p-3 rounded-xl\"><i class=\"bi " + icon + "\"></i></div>\r\n                                " +
                "<div class=\"flex-grow-1\"><h3 class=\"text-xl font-semibold text-gray-900 mb-2 d-flex align-items-center gap-2\">\r\n                                        " + title + "\r\n                                        <i class=\"bi bi-arrow-right\"></i></h3>\r\n                                    " +
                "<p class=\"text-gray-600\">" + description + "</p></div></div></div></div>";
        }
    }
}
