/*
 * Serves a static sitemap page at /sitemap as a nested unordered list. It groups anchors into a
 * home entry, four solution pages, two contact and about pages, and five resource pages. Like the
 * sibling pages, it emits one constant HTML string, so nothing on the page changes between
 * renders.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Registers this component with the router for the path /sitemap. The router matches route
    /// templates case-insensitively and renders the component inside whatever layout the router is
    /// configured with.
    /// </summary>
    [Route("/sitemap")]
    public class Sitemap : ComponentBase
    {
        /// <summary>
        /// The injected members follow the same pattern as the other pages. The framework assigns
        /// them at construction, and the component cannot be created if any of the three services
        /// is not registered.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = null!;
        [Inject] private ISnackbar _ISnackbar { get; set; } = null!;
        [Inject] private IDialogService MudDialogService { get; set; } = null!;

        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // Each anchor carries an absolute URL with a fixed host. Blazor's navigation
            // interception only handles links inside the app's base URI. When the app runs under
            // another host, these links cause full page loads to that fixed host instead of
            // client-side navigation. The no-underline and hover colour classes affect only
            // appearance.
            builder.AddMarkupContent(0, """
                <div class="container py-6">
                    <h1 class="text-3xl font-bold mb-6">Sitemap</h1>
                    <ul class="list-none">
                        <li class="mb-4"><a href="https://homepage.pelletra.in/" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Homepage</a></li>

                        <li class="mb-4">
                            <strong class="text-xl text-gray-800">ERP Solutions:</strong>
                            <ul class="list-disc ml-6 space-y-2">
                                <li><a href="https://homepage.pelletra.in/symphony" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Symphony</a></li>
                                <li><a href="https://homepage.pelletra.in/synergy" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Synergy</a></li>
                                <li><a href="https://homepage.pelletra.in/fusion" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Fusion</a></li>
                                <li><a href="https://homepage.pelletra.in/quantum" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Quantum</a></li>
                            </ul>
                        </li>

                        <li class="mb-4">
                            <strong class="text-xl text-gray-800">Contact and About Pages:</strong>
                            <ul class="list-disc ml-6 space-y-2">
                                <li><a href="https://homepage.pelletra.in/contactuscreate" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Contact Us</a></li>
                                <li><a href="https://homepage.pelletra.in/aboutus" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">About Us</a></li>
                            </ul>
                        </li>

                        <li class="mb-4">
                            <strong class="text-xl text-gray-800">Resources:</strong>
                            <ul class="list-disc ml-6 space-y-2">
                                <li><a href="https://homepage.pelletra.in/faq" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">FAQ</a></li>
                                <li><a href="https://homepage.pelletra.in/privacy" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Privacy Policy</a></li>
                                <li><a href="https://homepage.pelletra.in/cookies" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Cookies</a></li>
                                <li><a href="https://homepage.pelletra.in/credits" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Credits</a></li>
                                <li><a href="https://homepage.pelletra.in/sitemap" class="text-blue-600 hover:text-blue-800 transition duration-300 no-underline">Sitemap</a></li>
                            </ul>
                        </li>
                    </ul>
                </div>
                """);
        }
    }
}
