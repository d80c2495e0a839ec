/*
 * Serves the /aboutus page by writing two fixed HTML strings straight into the render tree. The
 * first is the page body, which embeds the shared verticals section. The second is a style block
 * that sizes the body's images. Nothing in the output depends on state, parameters or the injected
 * services, so every render emits the same two frames, and the diff after the first render finds
 * nothing to change. The verticals text is a compile-time constant folded into the body, so one
 * edit to it changes every place that uses it.
 */
using HomePage.Models;
using HomePage.Utilities;
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Applying RouteAttribute directly to the class is what registers the path with the router. It
    /// is the component's only route, so changing the string changes the only URL this page answers
    /// to.
    /// </summary>
    [Route("/aboutus")]
    public class About : ComponentBase
    {
        /// <summary>
        /// Page body: one container div holding four sections in order: About Us, Our Mission, the
        /// verticals section and a closing centred section. Both operands of the concatenation are
        /// constants, so the compiler joins them into one literal, and this string carries its own
        /// copy of VerticalsMarkup. In the mission section, md:order-2 and md:order-1 swap the
        /// columns from the md breakpoint up, so the image sits left of the text, the reverse of
        /// the first section. Below that breakpoint the single-column grid keeps source order, with
        /// text above image.
        /// </summary>
        private const string AboutMarkup =
            "<div class=\"container mx-auto px-4 py-8 text-black\" id=\"aboutus\"><section class=\"mb-16 grid grid-cols-1 md:grid-cols-2 gap-8 items-center\"><div><h2 class=\"text-2xl font-semibold mb-4\">About Us</h2>\r\n" +
            "            <p class=\"leading-relaxed\">\r\n" +
            "                At Contoso Systems, we are passionate about creating innovative Enterprise Resource Planning (ERP) solutions\r\n" +
            "                that drive success for businesses across various sectors. With over a decade of experience in the\r\n" +
            "                industry, we have established ourselves as a leading provider of feature-rich ERP systems that\r\n" +
            "                streamline operations, enhance productivity, and support growth.\r\n" +
            "            </p></div>\r\n" +
            "        <div><img src=\"aboutus.svg\" alt=\"Contoso Systems Team\" class=\"rounded-lg shadow-lg image-size\"></div></section>\r\n" +
            "\r\n" +
            "    \r\n" +
            "    <section class=\"mb-16 grid grid-cols-1 md:grid-cols-2 gap-8 items-center\"><div class=\"md:order-2\"><h2 class=\"text-2xl font-semibold mb-4\">Our Mission</h2>\r\n" +
            "            <p class=\"leading-relaxed\">\r\n" +
            "                Our mission is to foster a smarter, more productive future for businesses by delivering feature-rich ERP\r\n" +
            "                solutions that meet the unique needs of each client. We are committed to providing a seamless\r\n" +
            "                experience, ensuring that our systems integrate smoothly into your existing processes and propel your\r\n" +
            "                organization forward.\r\n" +
            "            </p></div>\r\n" +
            "        <div class=\"md:order-1\"><img src=\"ourmission.png\" alt=\"ERP Solutions\" class=\"rounded-lg shadow-lg image-size\"></div></section>\r\n" +
            "\r\n" +
            "    " + VerticalsMarkup + "\r\n" +
            "\r\n" +
            "\r\n" +
            "    \r\n" +
            "    <section><h2 class=\"text-2xl font-semibold mb-4 text-center\">Why Choose Contoso Systems?</h2>\r\n" +
            "        <p class=\"leading-relaxed text-center\">\r\n" +
            "            At Contoso Systems, we believe in creating value for our clients through our expertise and dedication. Our ERP\r\n" +
            "            solutions are not just software; they are comprehensive tools designed to transform your business\r\n" +
            "            operations. We prioritize your success and work closely with you to ensure that our solutions align with\r\n" +
            "            your strategic goals.\r\n" +
            "        </p>\r\n" +
            "        <p class=\"leading-relaxed mt-4 text-center\">\r\n" +
            "            Choose Contoso Systems for a seamless ERP experience that drives efficiency, supports growth, and helps your\r\n" +
            "            business stay ahead in today's competitive landscape. Let us be your partner in building a smarter, more\r\n" +
            "            productive future.\r\n" +
            "        </p></section></div>\r\n" +
            "\r\n";
        /// <summary>
        /// The Verticals section. The home page shows it too, through Features.
        /// </summary>
        internal const string VerticalsMarkup =
            "<section class=\"mb-16\"><h2 class=\"text-2xl font-semibold mb-8 text-center text-gray-900\">Verticals</h2>\r\n" +
            "    <div class=\"grid gap-8 sm:grid-cols-2 lg:grid-cols-2\"><div class=\"group relative h-full flex flex-col\"><div class=\"relative flex flex-col h-full overflow-hidden rounded-2xl border border-gray-100 bg-white p-8 shadow-lg transition duration-300 hover:-translate-y-1 hover:shadow-xl\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600\"><i class=\"bi bi-gear text-xl text-white\"></i></div>\r\n" +
            "                <h3 class=\"mb-2 text-2xl font-bold text-gray-900\">Symphony</h3>\r\n" +
            "                <p class=\"mb-2 text-md font-medium text-blue-600\">for Manufacturing Organizations</p>\r\n" +
            "                <p class=\"mb-6 text-gray-600\">Symphony focuses on production, inventory, supply chain, and sales. It drives\r\n" +
            "                    operational excellence by streamlining production processes and maintaining high standards of\r\n" +
            "                    quality.</p>\r\n" +
            "                <div class=\"mt-auto\"><a href=\"/symphony/#symphony\" class=\"group inline-flex items-center justify-center rounded-md bg-blue-600 px-6 py-2 text-sm font-semibold text-white hover:bg-blue-700 transition no-underline\">\r\n" +
            "                        Learn more\r\n" +
            "                        <span class=\"ml-2 transition-transform group-hover:translate-x-1\">→</span></a></div></div></div>\r\n" +
            "\r\n" +
            "        \r\n" +
            "        <div class=\"group relative h-full flex flex-col\"><div class=\"relative flex flex-col h-full overflow-hidden rounded-2xl border border-gray-100 bg-white p-8 shadow-lg transition duration-300 hover:-translate-y-1 hover:shadow-xl\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600\"><i class=\"bi bi-house-door text-xl text-white\"></i></div>\r\n" +
            "                <h3 class=\"mb-2 text-2xl font-bold text-gray-900\">Synergy</h3>\r\n" +
            "                <p class=\"mb-2 text-md font-medium text-green-600\">for Cooperative Housing Societies</p>\r\n" +
            "                <p class=\"mb-6 text-gray-600\">Synergy simplifies member management, billing, invoicing, financial management,\r\n" +
            "                    and other facilities. It enhances community living by providing comprehensive tools for efficient\r\n" +
            "                    society administration.</p>\r\n" +
            "                <div class=\"mt-auto\"><a href=\"/synergy/#synergy\" class=\"group inline-flex items-center justify-center rounded-md bg-green-600 px-6 py-2 text-sm font-semibold text-white hover:bg-green-700 transition no-underline\">\r\n" +
            "                        Learn more\r\n" +
            "                        <span class=\"ml-2 transition-transform group-hover:translate-x-1\">→</span></a></div></div></div>\r\n" +
            "\r\n" +
            "        \r\n" +
            "        <div class=\"group relative h-full flex flex-col\"><div class=\"relative flex flex-col h-full overflow-hidden rounded-2xl border border-gray-100 bg-white p-8 shadow-lg transition duration-300 hover:-translate-y-1 hover:shadow-xl\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-person-check text-xl text-white\"></i></div>\r\n" +
            "                <h3 class=\"mb-2 text-2xl font-bold text-gray-900\">Fusion</h3>\r\n" +
            "                <p class=\"mb-2 text-md font-medium text-purple-600\">for Services Enterprises</p>\r\n" +
            "                <p class=\"mb-6 text-gray-600\">Fusion streamlines client project management, interactions, billing, receivables, financial transactions, and investments, ensuring operational efficiency and enhanced client satisfaction.</p>\r\n" +
            "                <div class=\"mt-auto\"><a class=\"group inline-flex items-center justify-center rounded-md bg-purple-600 px-6 py-2 text-sm font-semibold text-white hover:bg-purple-700 transition no-underline\">\r\n" +
            "                        Coming Soon\r\n" +
            "</a></div></div></div>\r\n" +
            "\r\n" +
            "        \r\n" +
            "        <div class=\"group relative h-full flex flex-col\"><div class=\"relative flex flex-col h-full overflow-hidden rounded-2xl border border-gray-100 bg-white p-8 shadow-lg transition duration-300 hover:-translate-y-1 hover:shadow-xl\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600\"><i class=\"bi bi-graph-up text-xl text-white\"></i></div>\r\n" +
            "                <h3 class=\"mb-2 text-2xl font-bold text-gray-900\">Quantum</h3>\r\n" +
            "                <p class=\"mb-2 text-md font-medium text-yellow-600\">for Trading Organizations</p>\r\n" +
            "                <p class=\"mb-6 text-gray-600\">Quantum facilitates orders, inventory management, and financial reporting. It\r\n" +
            "                    facilities informed decision-making by providing accurate and timely information, helping businesses\r\n" +
            "                    stay competitive in the market.</p>\r\n" +
            "                <div class=\"mt-auto\"><a class=\"group inline-flex items-center justify-center rounded-md bg-yellow-600 px-6 py-2 text-sm font-semibold text-white hover:bg-yellow-700 transition no-underline\">\r\n" +
            "                        Coming Soon\r\n" +
            "</a></div></div></div></div></section>";

        /// <summary>
        /// Emitted as a style element inside the page body, which the browser applies to the whole
        /// document, not just this component, for as long as the page is rendered. The .image-size
        /// rule fixes both images in the body at 400 pixels high and 600 wide, so their size does
        /// not follow the width of their grid column.
        /// </summary>
        private const string AboutStyle =
            "<style>\r\n" +
            "    .image-size {\r\n" +
            "        height: 400px;\r\n" +
            "        width: 600px;\r\n" +
            "    }\r\n" +
            "\r\n" +
            "    .bg-neutral {\r\n" +
            "        background-color: #eff5fc;\r\n" +
            "    }\r\n" +
            "</style>";

        /// <summary>
        /// The render is two markup frames with no branches, so the output is identical on every
        /// render.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // AddMarkupContent inserts the string as raw HTML without encoding it or splitting it
            // into frames. Blazor therefore compares it as one whole string, and a markup error in
            // the constant, such as an unclosed tag, reaches the browser unchanged. Sequence
            // numbers 0 and 1 are fixed literals so the diff can match the frames across renders.
            builder.AddMarkupContent(0, AboutMarkup);
            // The style frame comes after the body, but that position does not affect which
            // elements its rules match, since they apply document-wide once in the DOM.
            builder.AddMarkupContent(1, AboutStyle);
        }

        /// <summary>
        /// [Inject] also works on private setters. The framework assigns the property from the
        /// service container after constructing the component, and creation fails if the service is
        /// not registered.
        /// </summary>
        [Inject]
        private NavigationManager NavManager { get; set; }

        /// <summary>
        /// ISnackbar and IDialogService come from MudBlazor's service registration, so this page
        /// cannot be created in a host that omits that registration.
        /// </summary>
        [Inject]
        private ISnackbar _ISnackbar { get; set; }

        /// <summary>
        /// Set the same way as the two properties above, before the first render.
        /// </summary>
        [Inject]
        private IDialogService MudDialogService { get; set; }
    }
}
