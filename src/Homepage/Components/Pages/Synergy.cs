/*
 * Renders the routable /synergy page, which describes an ERP offering for cooperative housing
 * societies. It is laid out as an intro block, a grid of six feature cards, and a panel of three
 * reasons beside an image. BuildRenderTree writes a single unchanging HTML string, so every visit
 * and every re-render yields identical output, with no shared state or call order to keep. The
 * structure matches the Symphony and Quantum pages card for card, with green utility classes in
 * place of their blue and yellow ones. A layout change made in one page therefore has to be
 * repeated by hand in each to keep them consistent.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Registers /synergy with the router. Route templates are matched without regard to case, so
    /// /Synergy reaches the same component. Because the component takes no parameters, a query
    /// string on the URL has no effect on what it shows.
    /// </summary>
    [Route("/synergy")]
    public class Synergy : ComponentBase
    {
        /// <summary>
        /// Property injection sets this when the instance is created. The null! default is replaced
        /// before OnInitialized, so code added to any lifecycle method can rely on the property
        /// being non-null.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = null!;
        /// <summary>
        /// Obtaining this service requires MudBlazor's services to be registered. Otherwise the
        /// component cannot be instantiated, and routing to /synergy throws.
        /// </summary>
        [Inject] private ISnackbar _ISnackbar { get; set; } = null!;
        /// <summary>
        /// Private and marked only with Inject, so neither a parent nor route values can pass it in
        /// as a parameter.
        /// </summary>
        [Inject] private IDialogService MudDialogService { get; set; } = null!;

        /// <summary>
        /// Replaces the Razor-generated render method with a handwritten one. The framework calls
        /// it for the initial render and for every later render. Since the body adds the same
        /// constant markup each time, consecutive trees compare equal and the browser DOM is left
        /// as it was after the first render.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // Sequence number 0 identifies the single frame and must stay a literal so the diff
            // can line frames up across renders. The raw string's indentation is trimmed to the
            // column of the closing delimiter, so every content line must be indented at least
            // that far or compilation fails. Feature cards scale to 105 percent and gain a shadow
            // on hover through the hover: classes. The bottom image file is symphony.jpg, resolved
            // relative to the base URL.
            builder.AddMarkupContent(0, """
                <section id="synergy" class="py-16 bg-gray-50">
                    <div class="container mx-auto px-4">
                        <div class="text-center mb-16">
                            <h2 class="text-4xl font-bold text-green-600 mb-4">Synergy</h2>
                            <p class="text-3xl font-bold text-gray-600">
                                The Comprehensive ERP Solution for Cooperative Housing Societies
                            </p>
                            <p class="text-md text-gray-600 max-w-2xl mx-auto">
                                Welcome to Synergy, the ultimate ERP solution for cooperative housing societies. Designed to address the unique challenges of cooperative living, Synergy simplifies member management, billing, and financial insight into a single, powerful platform.
                            </p>
                        </div>

                        <div class="grid grid-cols-1 md:grid-cols-2 lg:grid-cols-3 gap-8 mb-16">
                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-green-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600"><i class="bi bi-person-circle text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-green-600">Member Management</h3>
                                <p>
                                    Efficiently manage member profiles, track payments, and ensure effective communication. Synergy's tools streamline administrative tasks, allowing you to focus on community building.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-green-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600"><i class="bi bi-credit-card text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-green-600">Billing & Invoicing</h3>
                                <p>
                                    Simplify billing processes with automated invoicing, reminders, and payment tracking. Synergy ensures timely collection and financial clarity for your society.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-green-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600"><i class="bi bi-bar-chart-line text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-green-600">Financial Management</h3>
                                <p>
                                    Keep your finances in check with comprehensive budgeting and expense tracking. Synergy provides real-time insights into your society's financial health.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-green-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600"><i class="bi bi-chat-dots text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-green-600">Communication Hub</h3>
                                <p>
                                    Enhance community engagement with built-in communication tools. From announcements to surveys, Synergy helps you keep members informed and involved.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-green-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600"><i class="bi bi-file-earmark-text text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-green-600">Document Management</h3>
                                <p>
                                    Store and manage important documents securely within Synergy. Keep all vital records organized and accessible for easy reference by members and administrators.
                                </p>
                            </div>

                            <div class="feature-card p-6 rounded-lg shadow-md transition transform hover:scale-105 hover:shadow-lg hover:bg-green-50">
                                <div class="mb-6 inline-flex h-14 w-14 items-center justify-center rounded-xl bg-gradient-to-br from-green-500 to-green-600"><i class="bi bi-calendar-event text-white" style="font-size: 24px;"></i></div>
                                <h3 class="text-xl font-bold mb-2 text-green-600">Event Planning</h3>
                                <p>
                                    Plan and manage community events effortlessly. Synergy provides tools to schedule, promote, and track attendance for all your society’s activities.
                                </p>
                            </div>
                        </div>

                        <div class="bg-white rounded-2xl shadow-lg p-8">
                            <div class="flex flex-col md:flex-row items-center gap-8">
                                <div class="w-full md:w-1/2"><img src="symphony.jpg" alt="Building" class="rounded-xl shadow-md w-full h-auto"></div>
                                <div class="w-full md:w-1/2">
                                    <h3 class="text-3xl font-bold text-gray-900 mb-6">Why Choose Synergy?</h3>
                                    <div class="space-y-4">
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-green-100"><i class="bi bi-person-lines-fill text-green-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">User-Friendly Interface</h4>
                                                <p class="text-gray-600">Intuitive and easy to navigate for everyone.</p>
                                            </div>
                                        </div>
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-green-100"><i class="bi bi-bar-chart-line text-green-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Real-Time Insights</h4>
                                                <p class="text-gray-600">Make informed decisions with data inputs.</p>
                                            </div>
                                        </div>
                                        <div class="flex items-start gap-4">
                                            <div class="inline-flex h-10 w-10 items-center justify-center rounded-lg bg-green-100"><i class="bi bi-building text-green-600" style="font-size: 20px;"></i></div>
                                            <div>
                                                <h4 class="text-lg font-bold text-gray-900">Enhanced Security</h4>
                                                <p class="text-gray-600">Advanced system security features with user access controls.</p>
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
