/*
 * Renders the privacy policy page as one constant markup frame: a heading followed by nine
 * numbered sections of static text. The footer's /privacy/#privacy link reaches this route, and
 * its fragment matches the id on the outer div, so the browser lands at the top of the policy. No
 * data is loaded and nothing is interactive, so every render produces the same frame and later
 * renders change nothing.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Registers the component with the router at /privacy. Without this attribute, links to that
    /// path would find no matching component.
    /// </summary>
    [Route("/privacy")]
    public class Privacy : ComponentBase
    {
        /// <summary>
        /// Filled from dependency injection before the first render. The default! initializer only
        /// suppresses the nullable warning.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = default!;

        /// <summary>
        /// Activation throws if ISnackbar is not registered in the service container.
        /// </summary>
        [Inject] private ISnackbar _ISnackbar { get; set; } = default!;

        /// <summary>
        /// Activation throws if IDialogService is not registered in the service container.
        /// </summary>
        [Inject] private IDialogService MudDialogService { get; set; } = default!;

        /// <summary>
        /// Writes a single frame at sequence 0. The content is a compile-time constant, so
        /// re-rendering never alters the DOM.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // Section numbers are plain text in each heading, from 1 through 9. Inserting or
            // removing a section therefore means renumbering every later heading by hand. The last
            // section has no mb-10 bottom margin, unlike the eight before it. min-h-screen makes
            // the gray background fill at least the viewport height, and the flex wrapper centers
            // the max-w-5xl column. The renderer inserts this string as raw HTML without encoding,
            // so a literal < or & in new wording must be written as an entity.
            builder.AddMarkupContent(0,
                "<div class=\"min-h-screen bg-gray-50 flex flex-col justify-start items-center py-10 px-4\" id=\"privacy\"><div class=\"max-w-5xl w-full rounded-lg p-8\"><h1 class=\"text-3xl font-bold text-gray-800 mb-6\">Privacy Policy for Northwind Suite</h1>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">1. Introduction</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                Welcome to Northwind Suite. We are committed to protecting your personal information and your right to privacy. This Privacy Policy explains how we collect, use, disclose, and safeguard your information when you visit our website and use our services.\r\n" +
                "            </p></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">2. Information We Collect</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                We may collect the following types of information:\r\n" +
                "            </p>\r\n" +
                "            <ul class=\"list-disc list-inside text-gray-600 mt-2\"><li>Personal information (such as name, email address, phone number) that you voluntarily provide.</li>\r\n" +
                "                <li>Usage information collected automatically when you visit our website.</li>\r\n" +
                "                <li>Information from cookies and similar technologies.</li></ul></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">3. How We Use Your Information</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                We use your information to:\r\n" +
                "            </p>\r\n" +
                "            <ul class=\"list-disc list-inside text-gray-600 mt-2\"><li>Provide and maintain our services.</li>\r\n" +
                "                <li>Respond to your inquiries and fulfill your requests.</li>\r\n" +
                "                <li>Send you information.</li>\r\n" +
                "                <li>Improve our website and services.</li>\r\n" +
                "                <li>Comply with legal obligations.</li></ul></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">4. Sharing Your Information</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                We may share your information with:\r\n" +
                "            </p>\r\n" +
                "            <ul class=\"list-disc list-inside text-gray-600 mt-2\"><li>Legal and regulatory authorities, as required by applicable laws.</li>\r\n" +
                "                <li>When necessary to protect our / your rights, privacy, safety, or property.</li></ul>\r\n" +
                "            <p class=\"mt-2\">We do not share your information with service providers.</p></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">5. Data Security</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                We implement appropriate technical and organizational measures to protect your personal information.\r\n" +
                "            </p></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">6. Your Rights</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                Depending on your location, you may have certain rights regarding your personal information, including:\r\n" +
                "            </p>\r\n" +
                "            <ul class=\"list-disc list-inside text-gray-600 mt-2\"><li>Right to access and receive a copy of your personal information.</li>\r\n" +
                "                <li>Right to rectify or update your personal information.</li>\r\n" +
                "                <li>Right to erase your personal information.</li></ul></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">7. Children's Privacy</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                Our services are not intended for individuals under the age of 18. We do not knowingly collect personal information from children.\r\n" +
                "            </p></section>\r\n" +
                "\r\n" +
                "        <section class=\"mb-10\"><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">8. Changes to This Privacy Policy</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                We may update this Privacy Policy from time to time. We will notify you of any changes by posting the new Privacy Policy on this page.\r\n" +
                "            </p></section>\r\n" +
                "\r\n" +
                "        <section><h2 class=\"text-xl font-semibold text-gray-800 mb-4\">9. Contact Us</h2>\r\n" +
                "            <p class=\"text-gray-600 leading-relaxed\">\r\n" +
                "                If you have any questions about this Privacy Policy, please contact us.\r\n" +
                "            </p>\r\n" +
                "            <p class=\"text-gray-600 mt-2\">Team Northwind Suite</p></section></div></div>");
        }
    }
}
