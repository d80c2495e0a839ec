/*
 * Renders the routable /symphony page, which presents an ERP offering for manufacturing
 * organizations. A centred intro block comes first, then a grid of six feature cards, then a white
 * panel that places an image beside three reasons to choose the product. The whole page is one
 * constant HTML string handed to the render tree, so there is no data flow, no state kept between
 * renders, and no required call order beyond the framework's normal lifecycle. Blue utility
 * classes give the page its colour scheme, while Synergy and Quantum use green and yellow in the
 * same positions.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Maps the path /symphony to this component. The section's id attribute is also symphony, so a
    /// URL fragment #symphony scrolls to the section while it is on screen. The route and the id
    /// are separate, and changing one does not change the other.
    /// </summary>
    [Route("/symphony")]
    public class Symphony : ComponentBase
    {
        /// <summary>
        /// Assigned by the framework's property injection before any lifecycle method runs. Being
        /// private, the property is invisible to parents and is not a component parameter. The
        /// null! initializer exists only to satisfy nullable analysis.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = null!;
        /// <summary>
        /// Requires MudBlazor's services in the container. When they are missing, the renderer
        /// throws while constructing the component, so the page fails to appear at all instead of
        /// rendering without snackbars.
        /// </summary>
        [Inject] private ISnackbar _ISnackbar { get; set; } = null!;
        /// <summary>
        /// Injected under the same rules as the other services: set once per component instance,
        /// never reassigned by this class, and a missing registration stops the component from
        /// being created.
        /// </summary>
        [Inject] private IDialogService MudDialogService { get; set; } = null!;

        /// <summary>
        /// Builds the entire output on each render by emitting one frame. Changing any wording,
        /// class or image only needs an edit to the string below. Adding dynamic values would mean
        /// splitting the string and adding frames with their own fixed sequence numbers, because
        /// Blazor's diff relies on sequence numbers staying constant for the same code position.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // The markup is added unencoded, so the browser parses the tags. The grid uses
            // grid-cols-1 by default and switches to md:grid-cols-2 and lg:grid-cols-3 at wider
            // breakpoints, so the six cards lay out as six rows, three rows of two, or two rows of
            // three. The bottom panel stacks image and text vertically until md:flex-row places
            // them side by side at half width each. Icons are class-based i elements sized by
            // inline font-size, 24px on cards and 20px beside the reasons. The image path mfg.jpg
            // is relative to the base URL.
            builder.AddMarkupContent(0, """
                <section id="symphony" class="py-16 bg-gray-50">
                    <div class="container mx-auto px-4">
                        <div class="text-center mb-16">
                            <h2 class="text-4xl font-bold text-blue-600 mb-4">Symphony</h2>
                            <p class="text-xl text-gray-600 max-w-2xl mx-auto">
                                The Comprehensive ERP Solution for Manufacturing Organizations
                            </p>
                            <p class="text-md text-gray-600 max-w-2xl mx-auto">
                                Welcome to Symphony, the ultimate ERP solution designed to optimize production, procurement, inventory and finances for manufacturing organizations. Symphony ensures seamless operations from start to finish.
                            </p>
                        </div>

                        <div class="grid grid-cols-1 md:grid-cols-2 lg:grid-cols-3 gap-8 mb-16">
                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-blue-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600"><i class="bi bi-gear text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-blue-600">Production Optimization</h3>
                                <p>
                                    Optimize your production lines with advanced planning, real-time monitoring, and material consumption tracking. Symphony enhances efficiency, minimizes downtime, and ensures maximum output.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-blue-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600"><i class="bi bi-boxes text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-blue-600">Inventory Management</h3>
                                <p>
                                    Take control of your inventory with automated tracking and stock alerts. Symphony ensures you never run out of critical materials or overstock unnecessary items.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-blue-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600"><i class="bi bi-bar-chart-line text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-blue-600">Financial and Control</h3>
                                <p>
                                    Integrated financial management covering sales, purchases, receivables, payables, fixed assets, GST, and compliance with industry standards.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-blue-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600"><i class="bi bi-check-circle text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-blue-600">Maker Checker IIRS</h3>
                                <p>
                                    Symphony's Maker Checker IIRS simplifies quality assurance in manufacturing through role-based verification, smart checks, and automated processes. It reduces errors, ensures compliance, and boosts accountability, product quality, and operational efficiency.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-blue-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600"><i class="bi bi-cart-check text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-blue-600">Procurement Management</h3>
                                <p>
                                    Streamline your purchasing process with Symphony. Automate purchase orders, supplier management, and inventory restocking to ensure you have the materials you need on time.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-blue-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-blue-500 to-blue-600"><i class="bi bi-currency-rupee text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-blue-600">Centralized Pricing Control</h3>
                                <p>
                                    Symphony's Price Cost Master and Ceiling-Floor Price Master centralize pricing, prevent errors, and ensure compliance with set limits, improving consistency and efficiency.
                                </p>
                            </div>
                        </div>

                        <div class="bg-white rounded-2xl shadow-lg p-8">
                            <div class="flex flex-col md:flex-row items-center gap-8">
                                <div class="w-full md:w-1/2"><img src="mfg.jpg" alt="Manufacturing" class="rounded-xl shadow-md w-full h-auto"></div>
                                <div class="w-full md:w-1/2">
                                    <h3 class="text-3xl font-bold text-blue-600 mb-6">Why Choose Symphony?</h3>
                                    <div class="space-y-4">
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-blue-100"><i class="bi bi-graph-up text-blue-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Enhanced Productivity</h4>
                                                <p class="text-gray-600">Increase operational efficiency with streamlined workflows and optimized resources.</p>
                                            </div>
                                        </div>

                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-blue-100"><i class="bi bi-bar-chart-line text-blue-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Real-Time Data Insights</h4>
                                                <p class="text-gray-600">Make data-driven decisions with real-time reports.</p>
                                            </div>
                                        </div>
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-blue-100"><i class="bi bi-shield-lock text-blue-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Robust Security</h4>
                                                <p class="text-gray-600">Ensure the safety and integrity of your data with Symphony’s security features.</p>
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
