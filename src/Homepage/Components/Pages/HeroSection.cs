/*
 * Renders the landing banner with id="hero", the target of the footer's #hero link, as a markup
 * frame followed by a <style> frame. Below md the text column stacks above the image, and from md
 * up they sit side by side. The two call-to-action links share .btn-primary-custom2, which the
 * style frame defines.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public class HeroSection : ComponentBase
    {
        [Inject] private NavigationManager NavManager { get; set; } = default!;

        [Inject] private ISnackbar _ISnackbar { get; set; } = default!;

        [Inject] private IDialogService MudDialogService { get; set; } = default!;

        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // The image's bare alt attribute gives it empty alt text, which marks it as decorative
            // to screen readers. The Contact Us href has no leading slash, so it resolves against
            // the document base URL.
            builder.AddMarkupContent(0,
                "<section class=\"relative mx-auto p-6 md:p-10 lg:p-20\" style=\"background-color: #100b37;\" id=\"hero\"><div class=\"flex flex-col md:flex-row justify-center items-center\"><div class=\"md:w-1/2 md:text-left space-y-6 text-left md:text-left\"><div class=\"flex flex-col\"><div class=\"lg:text-4xl md:text-3xl sm:text-xl font-bold text-white\">Transform your business with </div>\r\n" +
                "        <span class=\"italic lg:text-5xl md:text-3xl sm:text-xl font-bold text-white pt-2\"> Northwind Suite </span></div>\r\n" +
                "\r\n" +
                "      <p class=\"text-white text-xl md:text-xl sm:text-md text-slate-400 mt-4\">Seamless ERP solutions for Manufacturing, Housing Societies, Trading & Services...</p>\r\n" +
                "      <p class=\"text-white text-xl md:text-xl sm:text-md text-slate-400 mt-2\">Backed by over a decade of experience.</p>\r\n" +
                "      \r\n" +
                "      <div class=\"flex flex-col sm:flex-row space-y-4 sm:space-y-0 sm:space-x-4 justify-start\"><a href=\"#features\" class=\"btn-primary-custom2 flex items-center rounded-md\">\r\n" +
                "          Explore\r\n" +
                "          <span class=\"ml-2 font-bold\">&rarr;</span></a>\r\n" +
                "        <a href=\"contactuscreate/#contactus\" class=\"btn-primary-custom2 flex items-center rounded-md\">\r\n" +
                "          Contact Us\r\n" +
                "          <span class=\"ml-2 font-bold\"><i class=\"bi bi-telephone\"></i></span></a></div></div>\r\n" +
                "    <div class=\"flex-1 md:mt-0 mt-6 items-center\"><img src=\"hero3.png\" alt class=\"h-auto object-cover\"></div></div></section>\r\n");
            // !important on color and border keeps the button links white even over link rules
            // from other stylesheets. The h1 and p rules are bare element selectors in an unscoped
            // <style>. While the banner is on the page, they set line-height, and give a 1rem top
            // margin to every paragraph in the document, not only those in this section.
            builder.AddMarkupContent(1,
                "<style>\r\n" +
                "  .btn-primary-custom2 {\r\n" +
                "    background-color: transparent;\r\n" +
                "    color: #ffffff !important;\r\n" +
                "    border: 2px solid #ffffff !important;\r\n" +
                "    padding: 12px 24px;\r\n" +
                "    text-transform: uppercase;\r\n" +
                "    text-decoration: none;\r\n" +
                "    display: inline-block;\r\n" +
                "    transition: all 0.3s ease-in-out;\r\n" +
                "    cursor: pointer;\r\n" +
                "    border-radius: 4px; \r\n" +
                "    font-weight: bold; \r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .btn-primary-custom2:hover {\r\n" +
                "    background-color: #4A7DB2;\r\n" +
                "    color: #ffffff;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  \r\n" +
                "  h1 {\r\n" +
                "    line-height: 1.2; \r\n" +
                "  }\r\n" +
                "\r\n" +
                "  p {\r\n" +
                "    line-height: 1.5; \r\n" +
                "    margin-top: 1rem; \r\n" +
                "  }\r\n" +
                "</style>");
        }
    }
}
