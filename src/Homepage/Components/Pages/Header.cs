/*
 * Renders the sticky top navigation bar as a markup frame followed by a <style> frame. It follows
 * Bootstrap's navbar pattern: below the lg breakpoint the link list collapses behind a toggler
 * button. The toggle works through Bootstrap's script reading the data-bs-* attributes, because
 * the component itself registers no click handler. The style frame supplies the bar color, the
 * logo size and the link hover highlight.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public class Header : ComponentBase
    {
        /// <summary>
        /// Filled from dependency injection before the first render. Like the other two injected
        /// properties, it makes activation throw if its service is not registered.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = default!;

        [Inject] private ISnackbar _ISnackbar { get; set; } = default!;

        [Inject] private IDialogService MudDialogService { get; set; } = default!;

        /// <summary>
        /// Emits two frames with fixed sequence numbers 0 and 1. The output never varies, so only
        /// the first render touches the DOM.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // data-bs-target="#navbarNav" must match the id on the collapsible div, and
            // aria-controls names the same id for assistive tech, so renaming one without the
            // others breaks the toggle. erplogo.png and contactuscreate/#contactus have no leading
            // slash, so they resolve against the document base URL. /aboutus and /faq start from
            // the site root.
            builder.AddMarkupContent(0,
                "<nav class=\"navbar navbar-expand-lg navbar-dark bg container-fluid px-5 sticky-top\"><a class=\"navbar-brand\" href=\"/\"><div class=\"d-flex flex-row\"><img src=\"erplogo.png\" alt=\"Northwind Logo\" class=\"me-2 img\">\r\n" +
                "        <div class=\"d-flex flex-column align-items-left\"><span class=\"text-sm text-base text-lg text-xl\">Northwind Suite</span>\r\n" +
                "          <span class=\" text-sm italic\">the best is yet to be..</span></div></div></a>\r\n" +
                "    <button class=\"navbar-toggler\" type=\"button\" data-bs-toggle=\"collapse\" data-bs-target=\"#navbarNav\" aria-controls=\"navbarNav\" aria-expanded=\"false\" aria-label=\"Toggle navigation\"><span class=\"navbar-toggler-icon\"></span></button>\r\n" +
                "    <div class=\"collapse navbar-collapse\" id=\"navbarNav\"><ul class=\"navbar-nav ms-auto align-items-center gap-6\"><li class=\"nav-item\"><a class=\"nav-link active hover\" aria-current=\"page\" href=\"#features\">Verticals</a></li>\r\n" +
                "        <li class=\"nav-item\"><a class=\"nav-link active hover\" aria-current=\"page\" href=\"contactuscreate/#contactus\">Contact Us</a></li>\r\n" +
                "        <li class=\"nav-item\"><a class=\"nav-link active hover\" aria-current=\"page\" href=\"/aboutus/#aboutus\">About Us</a></li>\r\n" +
                "        <li class=\"nav-item\"><a class=\"nav-link active hover\" aria-current=\"page\" href=\"/faq/#faq\">FAQ</a></li></ul></div></nav>\r\n" +
                "\r\n");
            // These rules are unscoped and apply document-wide while the header is rendered.
            // z-index: 1 on .hover gives each link its own stacking context, which keeps the
            // ::before highlight at z-index -1 behind the link text but above the navbar
            // background. The media queries come last in descending width. At a 500px viewport
            // both match and the later 576px rule wins, giving .btn-size 80×20px. At 700px only
            // the 768px rule applies, giving 100×30px.
            builder.AddMarkupContent(1,
                "<style>\r\n" +
                "  .bg {\r\n" +
                "    background-color: #4a7db2;\r\n" +
                "    padding: 0px;\r\n" +
                "  }\r\n" +
                "  \r\n" +
                "  .btn-primary-custom1 {\r\n" +
                "    background-color: transparent;\r\n" +
                "    color: #ffffff;\r\n" +
                "    border: 1px solid #ffffff;\r\n" +
                "    padding: 7px 12px;\r\n" +
                "    text-transform: uppercase;\r\n" +
                "    text-decoration: none;\r\n" +
                "    display: inline-block;\r\n" +
                "    transition: all 0.3s ease-in-out;\r\n" +
                "    cursor: pointer;\r\n" +
                "    margin: 8px;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .btn-primary-custom1:hover {\r\n" +
                "    background-color: #225c99;\r\n" +
                "    color: #ffffff;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .companyname {\r\n" +
                "    font-family: \"Nerko One\", cursive;\r\n" +
                "    font-weight: 400;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .img {\r\n" +
                "    height: 45px;\r\n" +
                "    width: 45px;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .hover {\r\n" +
                "    position: relative;\r\n" +
                "    display: inline-block;\r\n" +
                "    padding: 8px 10px;\r\n" +
                "    transition: all 0.3s ease;\r\n" +
                "    z-index: 1;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .hover::before {\r\n" +
                "    content: '';\r\n" +
                "    position: absolute;\r\n" +
                "    top: 0;\r\n" +
                "    left: 0;\r\n" +
                "    width: 100%;\r\n" +
                "    height: 100%;\r\n" +
                "    background-color: #225c99;\r\n" +
                "    z-index: -1;\r\n" +
                "    opacity: 0;\r\n" +
                "    transition: opacity 0.3s ease;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .hover:hover::before {\r\n" +
                "    opacity: 1;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  .hover:hover {\r\n" +
                "    color: #ffffff;\r\n" +
                "    transform: scale(1.05);\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  \r\n" +
                "  .btn-size {\r\n" +
                "    width: 100px;  \r\n" +
                "    height: 50px;  \r\n" +
                "    text-align: center;\r\n" +
                "    display: flex;\r\n" +
                "    align-items: center;\r\n" +
                "    justify-content: center;\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  \r\n" +
                "  @media (max-width: 768px) {\r\n" +
                "    .btn-size {\r\n" +
                "      width: 100px;\r\n" +
                "      height: 30px;\r\n" +
                "    }\r\n" +
                "  }\r\n" +
                "\r\n" +
                "  @media (max-width: 576px) {\r\n" +
                "    .btn-size {\r\n" +
                "      width: 80px;\r\n" +
                "      height: 20px;\r\n" +
                "    }\r\n" +
                "  }\r\n" +
                "</style>");
        }
    }
}
