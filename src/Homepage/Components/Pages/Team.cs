/*
 * Renders a static team section: a heading followed by three profile cards, each with a round
 * image, a name, a role and a one-line description. The content is one constant HTML string, so
 * showing different people means editing that string.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// It has no Route attribute, so no URL leads to it directly; it appears only when another
    /// component renders it as a child.
    /// </summary>
    public class Team : ComponentBase
    {
        /// <summary>
        /// The three injected services are set by the framework at construction, and each must be
        /// registered or the component cannot be created.
        /// </summary>
        [Inject] private NavigationManager NavManager { get; set; } = null!;
        [Inject] private ISnackbar _ISnackbar { get; set; } = null!;
        [Inject] private IDialogService MudDialogService { get; set; } = null!;

        /// <summary>
        /// Emits the section as a single markup frame on every render; the output never depends on
        /// state.
        /// </summary>
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // The row's -mx-4 cancels the px-4 gutter of each card column, so the outer cards line
            // up with the container edge. Below the lg breakpoint each card takes full width and
            // the cards stack; from lg up, lg:w-1/3 fits all three on one row. The images load
            // from an external host, so when that host is unreachable the cards fall back to their
            // alt text.
            builder.AddMarkupContent(0, """
                <section class="container mx-auto py-12 px-4 md:px-8">
                    <h2 class="text-3xl font-bold text-center mb-8 text-gray-800">Our Team</h2>
                    <div class="flex flex-wrap -mx-4">
                        <div class="w-full px-4 mb-4 sm:w-full md:w-full lg:w-1/3">
                            <div class="bg-card p-6 rounded-lg shadow-lg border border-gray-200 h-full transition-transform transform hover:scale-105 flex flex-col items-center">
                                <div class="mb-4"><img src="https://via.placeholder.com/150" alt="John Doe" class="w-24 h-24 rounded-full"></div>
                                <div class="text-center">
                                    <h5 class="text-lg font-semibold text-gray-800">John Doe</h5>
                                    <p class="text-gray-500 text-sm">CEO</p>
                                    <p class="text-gray-600 text-sm">Visionary leader with 15+ years of experience in the tech industry.</p>
                                </div>
                            </div>
                        </div>

                        <div class="w-full px-4 mb-4 sm:w-full md:w-full lg:w-1/3">
                            <div class="bg-card p-6 rounded-lg shadow-lg border border-gray-200 h-full transition-transform transform hover:scale-105 flex flex-col items-center">
                                <div class="mb-4"><img src="https://via.placeholder.com/150" alt="Jane Smith" class="w-24 h-24 rounded-full"></div>
                                <div class="text-center">
                                    <h5 class="text-lg font-semibold text-gray-800">Jane Smith</h5>
                                    <p class="text-gray-500 text-sm">CTO</p>
                                    <p class="text-gray-600 text-sm">Innovative technologist driving our product development.</p>
                                </div>
                            </div>
                        </div>

                        <div class="w-full px-4 mb-4 sm:w-full md:w-full lg:w-1/3">
                            <div class="bg-card p-6 rounded-lg shadow-lg border border-gray-200 h-full transition-transform transform hover:scale-105 flex flex-col items-center">
                                <div class="mb-4"><img src="https://via.placeholder.com/150" alt="Mike Johnson" class="w-24 h-24 rounded-full"></div>
                                <div class="text-center">
                                    <h5 class="text-lg font-semibold text-gray-800">Mike Johnson</h5>
                                    <p class="text-gray-500 text-sm">Lead Designer</p>
                                    <p class="text-gray-600 text-sm">Creative mind behind our user-centric design approach.</p>
                                </div>
                            </div>
                        </div>
                    </div>
                </section>
                """);
        }
    }
}
