/*
 * Renders the site footer as two constant markup frames. The first holds the footer HTML: a
 * four-column grid of an about block with policy links, quick links, contact details and social
 * icons, with a notice line below. The second holds a <style> element that defines .background and
 * .hover. No parameters, state or handlers feed the output, so every render emits identical frames
 * and the diff makes no DOM changes after the first render.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public class Footer : ComponentBase
    {
        /// <summary>
        /// The renderer fills this from dependency injection after construction and before the
        /// first render. The default! initializer only silences the nullable warning, so the value
        /// is null inside a constructor.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = default!;

        /// <summary>
        /// As with the other [Inject] properties, component activation throws if no ISnackbar is
        /// registered in the service container.
        /// </summary>
        [Inject] private ISnackbar _ISnackbar { get; set; } = default!;

        /// <summary>
        /// Same rule: an unregistered IDialogService makes creating this component fail.
        /// </summary>
        [Inject] private IDialogService MudDialogService { get; set; } = default!;

        /// <summary>
        /// Called on every render. The literal sequence numbers 0 and 1 let the diff pair each
        /// frame with its match from the previous render.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // Concatenated string literals form one compile-time constant, so no string is built
            // per render. The renderer inserts the block as raw HTML and does not diff inside it,
            // so changing any character replaces the whole footer. Links such as /privacy/#privacy
            // go to a route and then scroll to the element with that id, which Privacy sets on its
            // root div. Bare fragments like #hero resolve against the current URL. External icons
            // open in a new tab through target=_blank.
            builder.AddMarkupContent(0,
                "<footer class=\"background text-white py-8 px-4 shadow-lg\"><div class=\"container mx-auto flex flex-col items-center\"><div class=\"grid grid-cols-1 md:grid-cols-4 gap-6 sm:grid-cols-2 sm:gap-4 w-full\"><div><h5 class=\"text-2xl font-bold mb-3\">About Northwind Suite</h5>\r\n" +
                "                <p class=\"text-gray-200\">Northwind Suite offers cutting-edge enterprise resource planning solutions to\r\n" +
                "                    re-engineer your business processes and enhance productivity.</p>\r\n" +
                "                <hr class=\"my-4\">\r\n" +
                "                <div class=\"grid grid-cols-2 gap-2\"><a href=\"/cookies/#cookies\" class=\"no-underline text-white hover\">Cookies Policy</a>\r\n" +
                "                    <a href=\"/privacy/#privacy\" class=\"no-underline text-white hover\">Privacy Policy</a>\r\n" +
                "                    <a href=\"/credits/#credits\" class=\"no-underline text-white hover\">Credits</a>\r\n" +
                "                    <a href=\"/sitemap/#sitemap\" class=\"no-underline text-white hover\">Sitemap</a></div></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div><h5 class=\"text-2xl font-bold mb-3\">Quick Links</h5>\r\n" +
                "                <div class=\"list-none flex flex-col space-y-1\"><a href=\"#hero\" class=\"no-underline text-white hover\">Home</a>\r\n" +
                "                    <a href=\"#features\" class=\"no-underline text-white hover\">Verticals</a>\r\n" +
                "                    <a href=\"/aboutus/#aboutus\" class=\"no-underline text-white hover\">About Us</a>\r\n" +
                "                    <a href=\"/contactuscreate/#contactus\" class=\"no-underline text-white hover\">Contact</a>\r\n" +
                "                    <a href=\"/blogindex\" class=\"no-underline text-white hover\">Blogs</a></div></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div><h5 class=\"text-2xl font-bold\">Contact Us</h5>\r\n" +
                "                <ul class=\"m-0 p-0 space-y-2\"><li><strong>Phone: </strong><a href=\"tel:5550100000\" class=\"text-white no-underline hover\">+1 555 0100000</a></li>\r\n" +
                "                    <li><strong>Email: </strong><a href=\"mailto:info@northwind.example\" class=\"text-white no-underline hover\">info@northwind.example</a></li>\r\n" +
                "                    <li><strong>Registered Office:</strong>\r\n" +
                "                        <address class=\"not-italic text-gray-200\">\r\n" +
                "                            1 Example Street, Sample City - 000000\r\n" +
                "                        </address>\r\n" +
                "                        <p class=\"text-gray-200\">CIN No: REGISTRATION_NUMBER</p></li></ul></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div class=\"mr-4\"><h5 class=\"text-2xl font-bold mb-3\">Follow Us</h5>\r\n" +
                "                <div class=\"flex space-x-4\"><a href=\"https://x.com/northwindsuite\" target=\"_blank\" class=\"text-white hover text-2xl\"><i class=\"bi bi-twitter-x\"></i></a>\r\n" +
                "                    <a href=\"https://www.linkedin.com/company/northwind-suite/\" target=\"_blank\" class=\"text-white hover text-2xl\"><i class=\"bi bi-linkedin\"></i></a>\r\n" +
                "                    <a href=\"https://api.whatsapp.com/send?phone=5550100001\" target=\"_blank\" class=\"text-white hover text-2xl\"><i class=\"bi bi-whatsapp\"></i></a></div></div></div>\r\n" +
                "\r\n" +
                "        \r\n" +
                "        <div class=\"text-center mt-6\"><p>&copy; 2024 Northwind Systems Ltd.</p></div></div></footer>\r\n" +
                "\r\n");
            // This <style> element is unscoped, so its rules apply to the whole document while the
            // footer is rendered. Header also defines .hover, with different values, and the
            // selectors have equal specificity, so for any shared property the rule that comes
            // later in the document wins. The .hover::before layer starts at opacity 0 behind the
            // link and fades to 1 over 0.3s on hover.
            builder.AddMarkupContent(1,
                "<style>\r\n" +
                "    .background {\r\n" +
                "        background-color: #4a7db2;\r\n" +
                "    }\r\n" +
                "\r\n" +
                "    .hover {\r\n" +
                "        position: relative;\r\n" +
                "        display: inline-block;\r\n" +
                "        padding: 8px 10px;\r\n" +
                "        transition: transform 0.3s ease, color 0.3s ease;\r\n" +
                "    }\r\n" +
                "\r\n" +
                "    .hover:hover {\r\n" +
                "        color: #ffffff;\r\n" +
                "        transform: scale(1.05);\r\n" +
                "    }\r\n" +
                "\r\n" +
                "    .hover::before {\r\n" +
                "        content: '';\r\n" +
                "        position: absolute;\r\n" +
                "        top: 0;\r\n" +
                "        left: 0;\r\n" +
                "        width: 100%;\r\n" +
                "        height: 100%;\r\n" +
                "        background-color: #225c99;\r\n" +
                "        border-radius: 4px;\r\n" +
                "        z-index: -1;\r\n" +
                "        opacity: 0;\r\n" +
                "        transition: opacity 0.3s ease;\r\n" +
                "    }\r\n" +
                "\r\n" +
                "    .hover:hover::before {\r\n" +
                "        opacity: 1;\r\n" +
                "    }\r\n" +
                "\r\n" +
                "    address {\r\n" +
                "        font-style: normal;\r\n" +
                "    }\r\n" +
                "</style>");
        }
    }
}
