/*
 * Steps through the tree views one node at a time and starts the next report step when each walk
 * finishes. Each method collects every node of its tree through GetAllNodes, then selects each
 * node and scrolls it into view, pausing 50 ms between nodes. Afterward it calls a fixed
 * follow-up: TreeView3 leads to GetInventoryOPStock, 4 to inDirectIncome, 5 to inDirectExpenses, 6
 * to BSAssets, 7 to BSEquity and 8 to BSLIABILITIES. A tree with no root nodes does nothing, and
 * its follow-up is not called.
 */
using System;
using System.Collections.Generic;
using System.Threading.Tasks;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class FinanceReportFrm : System.Windows.Forms.Form
    {
        private async void ScrollTreeViewNodes3()
        {
            if (TreeView3.Nodes.Count > 0)
            {
                // The nodes are gathered into a list first, so changing the selection does not
                // happen while the tree itself is being enumerated.
                List<TreeNode> nodeList = new List<TreeNode>();

                foreach (TreeNode node in TreeView3.Nodes)
                    GetAllNodes(node, nodeList);

                foreach (TreeNode n in nodeList)
                {
                    TreeView3.SelectedNode = n;
                    n.EnsureVisible();
                    // Awaiting returns control to the UI thread, so each selection is painted
                    // before the next node is selected.
                    await Task.Delay(50);
                }

                GetInventoryOPStock();
            }
        }

        private async void ScrollTreeViewNodes4()
        {
            if (TreeView4.Nodes.Count > 0)
            {
                List<TreeNode> nodeList = new List<TreeNode>();

                foreach (TreeNode node in TreeView4.Nodes)
                    GetAllNodes(node, nodeList);

                foreach (TreeNode n in nodeList)
                {
                    TreeView4.SelectedNode = n;
                    n.EnsureVisible();
                    await Task.Delay(50);
                }

                // inDirectIncome ends by calling ScrollTreeViewNodes5, so the walk continues with
                // TreeView5.
                inDirectIncome();
            }
        }

        private async void ScrollTreeViewNodes5()
        {
            if (TreeView5.Nodes.Count > 0)
            {
                List<TreeNode> nodeList = new List<TreeNode>();


                foreach (TreeNode node in TreeView5.Nodes)
                    GetAllNodes(node, nodeList);

                foreach (TreeNode n in nodeList)
                {
                    TreeView5.SelectedNode = n;
                    n.EnsureVisible();
                    await Task.Delay(50);
                }

                // This is the step reached after the indirect-income totals when TreeView5 has
                // nodes.
                inDirectExpenses();
            }
        }

        private async void ScrollTreeViewNodes6()
        {
            if (TreeView6.Nodes.Count > 0)
            {
                List<TreeNode> nodeList = new List<TreeNode>();


                foreach (TreeNode node in TreeView6.Nodes)
                    GetAllNodes(node, nodeList);

                foreach (TreeNode n in nodeList)
                {
                    TreeView6.SelectedNode = n;
                    n.EnsureVisible();
                    await Task.Delay(50);
                }

                // The walks are async void, so whoever starts them gets control back right away,
                // before the follow-up step runs.
                BSAssets();
            }
        }

        private async void ScrollTreeViewNodes7()
        {
            if (TreeView7.Nodes.Count > 0)
            {
                List<TreeNode> nodeList = new List<TreeNode>();


                foreach (TreeNode node in TreeView7.Nodes)
                    GetAllNodes(node, nodeList);

                foreach (TreeNode n in nodeList)
                {
                    TreeView7.SelectedNode = n;
                    n.EnsureVisible();
                    await Task.Delay(50);
                }

                BSEquity();
            }
        }

        private async void ScrollTreeViewNodes8()
        {
            if (TreeView8.Nodes.Count > 0)
            {
                List<TreeNode> nodeList = new List<TreeNode>();


                foreach (TreeNode node in TreeView8.Nodes)
                    GetAllNodes(node, nodeList);

                foreach (TreeNode n in nodeList)
                {
                    TreeView8.SelectedNode = n;
                    n.EnsureVisible();
                    await Task.Delay(50);
                }

                BSLIABILITIES();
            }
        }
    }
}
