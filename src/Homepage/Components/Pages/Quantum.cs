/*
 * Renders a fixed marketing section for an ERP offering aimed at trading organizations. The
 * section has three parts: a centred intro block, a responsive grid of six feature cards, and a
 * two-column panel that pairs an image with three reasons to choose the product. All output comes
 * from one constant HTML string written in BuildRenderTree, so no parameters, state or event
 * handlers change what appears, and every render produces identical markup. The layout relies
 * entirely on CSS utility classes and on icon classes prefixed bi inside that string.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// It has no Route attribute, so the router never maps a URL to it; it is reached only by being
    /// rendered as a child of another component. Deriving straight from ComponentBase means this C#
    /// class supplies the render logic that a .razor file would otherwise generate.
    /// </summary>
    public class Quantum : ComponentBase
    {
        /// <summary>
        /// Blazor's property injection fills this when the component instance is created, before
        /// SetParametersAsync and the first render. The null! initializer only silences the
        /// nullable-reference warning and is overwritten. If no NavigationManager is registered in
        /// the container, creating the component throws instead of leaving the property null.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = null!;
        /// <summary>
        /// Snackbar service from MudBlazor, injected privately. MudBlazor's services must be
        /// registered in the container, for example through AddMudServices, or instantiating this
        /// component throws.
        /// </summary>
        [Inject] private ISnackbar _ISnackbar { get; set; } = null!;
        /// <summary>
        /// Private and not a [Parameter], so a parent cannot supply or override it. Its lifetime
        /// follows whatever lifetime the container registration gives it, and a missing
        /// registration stops the component from being created.
        /// </summary>
        [Inject] private IDialogService MudDialogService { get; set; } = null!;

        /// <summary>
        /// Overrides the render-tree method directly instead of using Razor templating. It runs on
        /// the first render and again whenever the component re-renders, for example after
        /// StateHasChanged or when a parent passes new parameters. Because the output never varies,
        /// each pass yields the same single frame, and comparing it with the previous tree finds no
        /// markup change to apply.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // AddMarkupContent inserts the string as raw HTML without encoding, so the browser
            // parses the tags instead of showing them as text; anything interpolated here later
            // would also go in unencoded. Sequence number 0 is enough because this is the only
            // frame emitted. The raw string literal strips the closing delimiter's indentation
            // from every line and lets attribute quotes stand unescaped. The md: and lg: prefixes
            // widen the feature grid from one column to two and then three. The relative src
            // building.jpg resolves against the document's base URL.
            builder.AddMarkupContent(0, """
                <section id="quantum" class="py-16 bg-gray-50 text-color ">
                    <div class="container mx-auto px-4">
                        <div class="text-center mb-16">
                            <h2 class="text-4xl font-bold text-yellow-600 mb-4">Quantum</h2>
                            <h3 class="text-3xl font-bold text-gray-600">The Comprehensive ERP Solution for Trading Organizations</h3>
                            <p class="text-md text-gray-600 max-w-2xl mx-auto">
                                Welcome to Quantum, the ultimate ERP solution designed for trading organizations. It addresses the unique challenges of the trading sector, integrating order management, inventory control, financial reporting, and more into a single, powerful platform.
                            </p>
                        </div>

                        <div class="grid grid-cols-1 md:grid-cols-2 lg:grid-cols-3 gap-8 mb-16">
                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-yellow-50 ">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600"><i class="bi bi-cart text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-yellow-600">Order Management & Fulfillment</h3>
                                <p>
                                    Efficiently manage orders, allocate resources, and streamline workflows. Reduce errors, improve customer satisfaction, and ensure timely product delivery.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-yellow-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600"><i class="bi bi-box-seam text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-yellow-600">Real-Time Inventory Control</h3>
                                <p>
                                    Monitor stock levels, manage procurement, and prevent stockouts with real-time inventory management, ensuring accurate stock levels and smooth operations.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-yellow-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600"><i class="bi bi-file-earmark-bar-graph text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-yellow-600">Financial Reporting & Analysis</h3>
                                <p>
                                    Generate accurate financial reports, manage budgets, and gain insights into profitability, cost control, and cash flow.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-yellow-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600"><i class="bi bi-truck text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-yellow-600">Supply Chain Management</h3>
                                <p>
                                    Manage suppliers, track shipments, and optimize logistics for reduced lead times and costs.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-yellow-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600"><i class="bi bi-cash-coin text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-yellow-600">Cost Tracking & Budget Management</h3>
                                <p>
                                    Track costs accurately, manage budgets, and control expenses for enhanced profitability.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-yellow-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-yellow-500 to-yellow-600"><i class="bi bi-graph-up-arrow text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-yellow-600">Comprehensive Reporting & Analytics</h3>
                                <p>
                                    Generate customizable reports, track KPIs, and gain insights into market trends and operational efficiency.
                                </p>
                            </div>
                        </div>

                        <div class="bg-white rounded-2xl shadow-lg p-8">
                            <div class="flex flex-col md:flex-row items-center gap-8">
                                <div class="w-full md:w-1/2"><img src="building.jpg" alt="Why Choose Us" class="rounded-xl shadow-md w-full h-auto"></div>
                                <div class="w-full md:w-1/2">
                                    <h3 class="text-3xl font-bold text-gray-900 mb-6">Why Choose QUANTUM?</h3>
                                    <div class="space-y-4">
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-yellow-100"><i class="bi bi-person-check text-yellow-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">User-Friendly Interface</h4>
                                                <p class="text-gray-600">Intuitive and easy to navigate for all users.</p>
                                            </div>
                                        </div>
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-yellow-100"><i class="bi bi-bar-chart-line text-yellow-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Real-Time Insights</h4>
                                                <p class="text-gray-600">Make data-driven decisions with real-time analytics.</p>
                                            </div>
                                        </div>
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-yellow-100"><i class="bi bi-shield-lock text-yellow-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Enhanced Security</h4>
                                                <p class="text-gray-600">Protect your data with advanced security features.</p>
                                            </div>
                                        </div>
                                    </div>
                                </div>
                            </div>
                        </div>
                    </div>
                </section>
                """);
        }
    }
}
