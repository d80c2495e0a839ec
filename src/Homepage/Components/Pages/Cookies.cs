/*
 * Serves a fixed cookie policy as a routable component whose whole page is written by one render
 * override as a single markup frame. No lifecycle method loads data, so nothing runs between
 * injection and rendering, and the output never depends on route values or user input. Changing
 * the policy means editing the markup literal, which is emitted verbatim.
 */
namespace HomePage.Components.Pages;

using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

/// <summary>
/// Reached at "/cookies". The router matches this template, and a second component with the same
/// template makes routing ambiguous and fails.
/// </summary>
[Route("/cookies")]
public class Cookies : ComponentBase
{
    /// <summary>
    /// [Inject] properties are set by the service container before the first render. The
    /// null-forgiving initializer only silences the nullable warning, so these are still null
    /// inside a constructor.
    /// </summary>
    [Inject]
    private NavigationManager NavManager { get; set; } = null!;

    /// <summary>
    /// Resolved from the service container like the other injected properties; if ISnackbar is not
    /// registered, creating the component fails at injection time rather than at first use.
    /// </summary>
    [Inject]
    private ISnackbar _ISnackbar { get; set; } = null!;

    /// <summary>
    /// Injected on the same terms as the snackbar service; the markup below opens no dialogs, so
    /// the service only has to be registered for the page to render.
    /// </summary>
    [Inject]
    private IDialogService MudDialogService { get; set; } = null!;

    /// <summary>
    /// The page has no parameters or state, so this override emits the same tree on every render.
    /// </summary>
    protected override void BuildRenderTree(RenderTreeBuilder builder)
    {
        // AddMarkupContent inserts the string as raw HTML without encoding, so its tags become
        // real elements and its text must already be valid HTML. The \r\n sequences and
        // indentation collapse like any other HTML whitespace. Because this is the only frame, at
        // sequence 0, a re-render compares just this one string. The outer section carries the id
        // "cookies", which fragment links can target.
        builder.AddMarkupContent(0, "<section class=\"min-h-screen bg-gray-50 flex flex-col justify-start items-center py-10 px-4\" id=\"cookies\"><div class=\"max-w-5xl w-full p-8\"><h1 class=\"text-3xl font-semibold text-gray-800 mb-4\">Cookie Policy for ERP Crystal</h1>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">1. Introduction</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                This Cookie Policy explains how ERP Crystal (“we”, “us”, or “our”) uses cookies and similar technologies on our website. We encourage you to read this policy to understand what cookies are, how we use them, and your choices regarding their use.\r\n            </p></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">2. What are Cookies?</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                Cookies are small text files that are placed on your device when you visit a website. They are widely used to make websites work more efficiently and provide information to the owners of the site.\r\n            </p></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">3. How We Use Cookies</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                We use cookies for the following purposes:\r\n            </p>\r\n            <ul class=\"list-disc list-inside ml-4 text-gray-600 mt-2\"><li><strong>Essential Cookies:</strong> Necessary for the website to function properly, enabling basic functions like page navigation and access to secure areas.</li>\r\n                <li><strong>Analytical/Performance Cookies:</strong> These allow us to recognize and count visitors, and see how users navigate our site, help improve its performance.</li>\r\n                <li><strong>Functionality Cookies:</strong> These are used to recognize you when you return to our website and to remember your preferences.</li></ul></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">4. Types of Cookies We Use</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                We use the following types of cookies on our website:\r\n            </p>\r\n            <ul class=\"list-disc list-inside ml-4 text-gray-600 mt-2\"><li><strong>Session Cookies:</strong> Temporary cookies that expire when you close your browser.</li>\r\n                <li><strong>Persistent Cookies:</strong> These remain on your device until you erase them or they expire.</li></ul></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">5. Third-Party Cookies</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                We also use 3rd Third-Party cookies for authenication and authorization\r\n            </p></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">6. Your Choices Regarding Cookies</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                You can set your browser to refuse all or some browser cookies, or to alert you when websites set or access cookies. If you disable or refuse cookies, some parts of this website may become inaccessible or not function properly.\r\n            </p></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">7. Changes to This Cookie Policy</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                We may update this Cookie Policy from time to time. We will notify you of any changes by posting the new Cookie Policy on this page.\r\n            </p></section>\r\n\r\n        <section class=\"mb-10\"><h2 class=\"text-2xl font-semibold text-gray-800 mb-4\">8. Contact Us</h2>\r\n            <p class=\"text-gray-600 leading-relaxed\">\r\n                If you have any questions about this Cookie Policy, please contact us:\r\n            </p>\r\n            <p class=\"text-gray-600 mt-2\"><strong>Team ERP Crystal</strong></p></section></div></section>");
    }
}
