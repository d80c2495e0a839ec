/*
 * Renders a static marketing section inside <section id="fusion"> as one constant markup frame.
 * The frame holds an intro heading, a grid of six feature cards, and a lower panel that pairs an
 * image with three benefit rows. No parameters, state or event handlers reach the output, so each
 * render yields the same frame and later renders change nothing in the DOM. Unlike Footer, Header
 * and HeroSection, it emits no <style> block, so every class it uses must come from stylesheets
 * the page already loads. That includes the utility classes and the bi bi-* icon glyphs.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Takes no parameters and keeps no fields beyond the injected services. Because the section
    /// carries id="fusion", any link ending in #fusion on a page that shows this component scrolls
    /// to it.
    /// </summary>
    public class Fusion : ComponentBase
    {
        /// <summary>
        /// Filled from dependency injection before the first render. The default! initializer only
        /// suppresses the nullable warning, so the property is null in a constructor.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = default!;

        /// <summary>
        /// Activation throws if ISnackbar is not registered in the service container.
        /// </summary>
        [Inject] private ISnackbar _ISnackbar { get; set; } = default!;

        /// <summary>
        /// Activation likewise throws if IDialogService is not registered.
        /// </summary>
        [Inject] private IDialogService MudDialogService { get; set; } = default!;

        /// <summary>
        /// Runs on each render of this component. The only frame is sequence 0 with constant
        /// content, so re-renders after the first produce an empty diff.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // The card grid has one column by default, two from the md breakpoint and three from
            // lg. Six cards therefore form six rows, then three rows of two, then two rows of
            // three. A seventh card at lg would sit alone on a third row. Each card repeats the
            // same wrapper and icon-badge classes, so changing the card look means editing all
            // six. Icons get their size from inline font-size, which overrides any class-based
            // size. Below md the lower panel stacks the image above the text, and from md up each
            // takes half the width (md:w-1/2). The whole string goes in as one raw-HTML frame, so
            // the compiler does not check the tags, and any edit replaces the entire section in
            // the DOM. Text placed here is not HTML-encoded, so a literal < in new wording must be
            // written as an entity.
            builder.AddMarkupContent(0,
                "<section id=\"fusion\" class=\"py-16 \"><div class=\"container mx-auto px-4\"><div class=\"text-center mb-12\"><h2 class=\"text-5xl font-bold text-purple-600\">Fusion</h2>\r\n" +
                "            <h3 class=\"text-3xl font-bold text-gray-600\">The Comprehensive ERP Solution for Service Enterprises</h3>\r\n" +
                "            <p class=\"text-md text-gray-600 max-w-2xl mx-auto\">Welcome to Fusion, the ultimate ERP solution for Service Enterprises. Designed to address the\r\n" +
                "                unique challenges of the service sector, Fusion integrates project management, resource allocation,\r\n" +
                "                client relationship management, and more into a single, powerful platform.</p></div>\r\n" +
                "\r\n" +
                "        \r\n" +
                "        <div class=\"grid grid-cols-1 md:grid-cols-2 lg:grid-cols-3 gap-8\"><div class=\"feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg  hover:bg-purple-50\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-calendar-event text-white\" style=\"font-size: 24px;\"></i></div>\r\n" +
                "                <h3 class=\"text-xl font-semibold text-purple-600 mb-2\">Project Planning & Scheduling</h3>\r\n" +
                "                <p class=\"text-md text-gray-600 max-w-2xl mx-auto\">\r\n" +
                "                    Efficiently plan and schedule projects, allocate resources, and manage workflows. Fusion's advanced\r\n" +
                "                    planning tools help you minimize downtime and maximize productivity, ensuring timely completion of\r\n" +
                "                    projects.\r\n" +
                "                </p></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div class=\"feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg  hover:bg-purple-50\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-pie-chart text-white\" style=\"font-size: 24px;\"></i></div>\r\n" +
                "                <h3 class=\"text-xl font-semibold text-purple-600 mb-2\">Real-Time Resource Management</h3>\r\n" +
                "                <p>\r\n" +
                "                    Keep track of resources, manage allocations, and ensure optimal utilization with real-time resource\r\n" +
                "                    monitoring. Fusion enables accurate resource tracking, reduces overhead costs, and ensures smooth\r\n" +
                "                    operations.\r\n" +
                "                </p></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div class=\"feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg  hover:bg-purple-50\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-person-circle text-white\" style=\"font-size: 24px;\"></i></div>\r\n" +
                "                <h3 class=\"text-xl font-semibold text-purple-600 mb-2\">Client Relationship Management</h3>\r\n" +
                "                <p>\r\n" +
                "                    Maintain strong client relationships and ensure high satisfaction. Fusion's CRM module helps you\r\n" +
                "                    monitor client interactions, track feedback, and ensure the highest service standards.\r\n" +
                "                </p></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div class=\"feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg  hover:bg-purple-50\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-eye text-white\" style=\"font-size: 24px;\"></i></div>\r\n" +
                "                <h3 class=\"text-xl font-semibold text-purple-600 mb-2\">Operational Visibility</h3>\r\n" +
                "                <p>\r\n" +
                "                    Gain end-to-end visibility into your service operations. From project initiation to delivery,\r\n" +
                "                    Fusion offers tools to manage tasks, monitor progress, and optimize workflows, reducing turnaround\r\n" +
                "                    times and costs.\r\n" +
                "                </p></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div class=\"feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg  hover:bg-purple-50\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-wallet text-white\" style=\"font-size: 24px;\"></i></div>\r\n" +
                "                <h3 class=\"text-xl font-semibold text-purple-600 mb-2\">Cost Tracking & Financial Management</h3>\r\n" +
                "                <p>\r\n" +
                "                    Accurately track project costs, manage budgets, and analyze financial performance. Fusion's\r\n" +
                "                    financial management features provide comprehensive insights into cost allocation, profitability,\r\n" +
                "                    and cash flow.\r\n" +
                "                </p></div>\r\n" +
                "\r\n" +
                "            \r\n" +
                "            <div class=\"feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg  hover:bg-purple-50\"><div class=\"mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-purple-500 to-purple-600\"><i class=\"bi bi-bar-chart-line text-white\" style=\"font-size: 24px;\"></i></div>\r\n" +
                "                <h3 class=\"text-xl font-semibold text-purple-600 mb-2\">Comprehensive Reporting & Analytics</h3>\r\n" +
                "                <p>\r\n" +
                "                    Make data-driven decisions with Fusion's robust reporting and analytics tools. Generate\r\n" +
                "                    customizable reports, track key performance indicators (KPIs), and gain insights into operational\r\n" +
                "                    efficiency and market trends.\r\n" +
                "                </p></div></div>\r\n" +
                "\r\n" +
                "        \r\n" +
                "        <div class=\"bg-white rounded-2xl shadow-lg p-8 mt-12\"><div class=\"flex flex-col md:flex-row items-center gap-8\"><div class=\"w-full md:w-1/2\"><img src=\"/api/placeholder/600/400\" alt=\"Building\" class=\"rounded-xl shadow-md w-full h-auto\"></div>\r\n" +
                "                <div class=\"w-full md:w-1/2\"><h3 class=\"text-3xl font-bold text-gray-900 mb-6\">Why Choose Fusion?</h3>\r\n" +
                "                    <div class=\"space-y-4\"><div class=\"flex items-start gap-4\"><div class=\"inline-flex h-10 w-10 items-center justify-center rounded-lg bg-purple-100\"><i class=\"bi bi-person-lines-fill text-purple-600\" style=\"font-size: 20px;\"></i></div>\r\n" +
                "                            <div><h4 class=\"text-lg font-bold text-gray-900\">User-Friendly Interface</h4>\r\n" +
                "                                <p class=\"text-gray-600\">Fusion is intuitive and easy to navigate, ensuring that everyone can use it, regardless of their technical expertise.</p></div></div>\r\n" +
                "                        <div class=\"flex items-start gap-4\"><div class=\"inline-flex h-10 w-10 items-center justify-center rounded-lg bg-purple-100\"><i class=\"bi bi-bar-chart-line text-purple-600\" style=\"font-size: 20px;\"></i></div>\r\n" +
                "                            <div><h4 class=\"text-lg font-bold text-gray-900\">Real-Time Insights</h4>\r\n" +
                "                                <p class=\"text-gray-600\">Gain valuable real-time data analytics to make informed decisions about your projects, resources, and performance.</p></div></div>\r\n" +
                "                        <div class=\"flex items-start gap-4\"><div class=\"inline-flex h-10 w-10 items-center justify-center rounded-lg bg-purple-100\"><i class=\"bi bi-lock text-purple-600\" style=\"font-size: 20px;\"></i></div>\r\n" +
                "                            <div><h4 class=\"text-lg font-bold text-gray-900\">Enhanced Security</h4>\r\n" +
                "                                <p class=\"text-gray-600\">Fusion offers robust security features with advanced user access controls and data encryption to protect your information.</p></div></div></div></div></div></div></div></section>");
        }
    }
}
