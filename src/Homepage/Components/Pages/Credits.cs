/*
 * Renders the fixed credits page at /credits. It shows a list of attributions for images used on
 * the site, each linking the author and the source, plus a link back to the home page and a style
 * block. All of it is written as two literal strings, with no data or state involved.
 */
namespace HomePage.Components.Pages;

using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

[Route("/credits")]
public class Credits : ComponentBase
{
    /// <summary>
    /// The renderer sets the injected services before the first render; null! only silences the
    /// nullable warning until then.
    /// </summary>
    [Inject]
    private NavigationManager NavManager { get; set; } = null!;

    [Inject]
    private ISnackbar _ISnackbar { get; set; } = null!;

    [Inject]
    private IDialogService MudDialogService { get; set; } = null!;

    protected override void BuildRenderTree(RenderTreeBuilder builder)
    {
        // AddMarkupContent inserts the string as one raw markup frame that the renderer never
        // diffs inside, so changing any entry means editing the string, keeping its quotes
        // escaped. The \r\n runs are only whitespace between tags.
        builder.AddMarkupContent(0, "<div class=\"min-h-screen bg-gray-50 flex flex-col justify-start items-center py-10 px-4\" id=\"credits\"><div class=\"w-full max-w-5xl p-8\"><h1 class=\"text-5xl font-bold text-gray-900 mb-8\">Credits</h1>\r\n\r\n        <section class=\"mb-12\"><ul class=\"list-disc list-inside text-lg text-gray-800 leading-7\"><li>\r\n                    Photo by <a href=\"https://unsplash.com/@temiscamingue?utm_content=creditCopyText&utm_medium=referral&utm_source=unsplash\" class=\"text-blue-500 hover:text-blue-700 underline\">MRC Témiscamingue</a> on <a href=\"https://unsplash.com/photos/a-man-in-a-factory-working-on-a-piece-of-metal-pvKVzcYPfAQ?utm_content=creditCopyText&utm_medium=referral&utm_source=unsplash\" class=\"text-blue-500 hover:text-blue-700 underline\">Unsplash</a></li>\r\n                <li>\r\n                    Photo by <a href=\"https://unsplash.com/photos/aerial-view-of-buildings-during-daytime-ZpGG2q6rdTI?utm_content=creditShareLink&utm_medium=referral&utm_source=unsplash\" class=\"text-blue-500 hover:text-blue-700 underline\">LENSWORKS</a> on <a href=\"https://unsplash.com/photos/aerial-view-of-buildings-during-daytime-ZpGG2q6rdTI?utm_content=creditShareLink&utm_medium=referral&utm_source=unsplash\">Unsplash</a></li>\r\n                <li>\r\n                    Photo by <a href=\"https://unsplash.com/@samsample?utm_content=creditCopyText&utm_medium=referral&utm_source=unsplash\" class=\"text-blue-500 hover:text-blue-700 underline\">Sam Sample</a> on <a href=\"https://unsplash.com/photos/man-and-woman-sitting-at-the-table-wR56AUlEsE4?utm_content=creditCopyText&utm_medium=referral&utm_source=unsplash\" class=\"text-blue-500 hover:text-blue-700 underline\">Unsplash</a></li>\r\n                <li>\r\n                    Photo by <a href=\"https://blush.design/artists/alex-example\" class=\"text-blue-500 hover:text-blue-700 underline\">Alex Example</a> on <a href=\"http://www.humaaans.com\" class=\"text-blue-500 hover:text-blue-700 underline\">humaaans</a></li>\r\n                <li>\r\n                    Photo by <a href=\"http://www.freepik.com\" class=\"text-blue-500 hover:text-blue-700 underline\">Designed by studio.sample / Freepik</a></li></ul></section>\r\n\r\n        <div class=\"mt-10 text-center\"><a href=\"/\" class=\"text-blue-500 hover:text-blue-700 underline text-lg\">\r\n                Return to Home\r\n            </a></div></div></div>\r\n\r\n");
        // A style element rendered in the page is not scoped to this component: while the page is
        // shown, its rules for body, h1, a, ul and li apply to the whole document, alongside the
        // utility classes on those elements.
        builder.AddMarkupContent(1, "<style>\r\n    body {\r\n        font-family: 'Helvetica Neue', Arial, sans-serif;\r\n        background-color: #f8fafc; \r\n    }\r\n\r\n    h1 {\r\n        font-size: 3rem; \r\n        line-height: 1.2; \r\n    }\r\n\r\n    a {\r\n        transition: color 0.3s ease;\r\n    }\r\n\r\n    a:hover {\r\n        color: #1d4ed8; \r\n    }\r\n\r\n    ul {\r\n        padding-left: 1.5rem; \r\n    }\r\n\r\n    li {\r\n        margin-bottom: 1rem; \r\n    }\r\n\r\n    .leading-7 {\r\n        line-height: 1.75; \r\n    }\r\n</style>");
    }
}
