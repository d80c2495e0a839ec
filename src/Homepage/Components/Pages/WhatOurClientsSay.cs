/*
 * Renders a fixed two-column introduction block, with a heading and paragraph on one side and an
 * image on the other. The HTML is a compile-time constant emitted as one markup frame. The class
 * has no Route attribute, so it is not reachable by URL on its own.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using Microsoft.AspNetCore.Components.Web;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public class WhatOurClientsSay : ComponentBase
    {
        /// <summary>
        /// A const, since no method call is needed. The d-none d-lg-block classes on the image
        /// wrapper hide the image below the large breakpoint.
        /// </summary>
        private const string Markup =
            "<div class=\"bg-white py-16\"><div class=\"max-w-7xl mx-auto px-4 sm:px-6 lg:px-8\"><div class=\"grid lg:grid-cols-2 gap-12 items-center\">" +
            "<div class=\"space-y-8\"><div><h2 class=\"text-4xl font-bold mb-4\">\r\n                        Trusted by Enterprises all over India\r\n                    </h2>\r\n                    " +
            "<p class=\"text-lg text-gray-600 mb-6\">\r\n                        Since over a decade, we've been partnering with businesses across multiple industries,\r\n                        delivering innovative solutions that drive growth and success.\r\n                    </p></div></div>\r\n            " +
            "<div class=\"space-y-8\"><div class=\"relative d-none d-lg-block\"><img src=\"whoweare.jpg\" alt=\"Professional team meeting\" class=\"rounded-2xl w-full object-cover shadow-lg\"></div></div>" +
            "</div></div></div>";

        [Inject]
        private NavigationManager NavManager { get; set; }
        [Inject]
        private ISnackbar _ISnackbar { get; set; }
        [Inject]
        private IDialogService MudDialogService { get; set; }

        /// <summary>
        /// Sequence number 0 is enough because this is the only frame the component produces.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            builder.AddMarkupContent(0, Markup);
        }
    }
}
