using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using SYSALIN.Controls.Common;
using SYSALIN.Controls.Grid;

namespace SYSALIN.Controls.Grid.Data
{
    /// <summary>
    /// Is the base class for a <see cref="TreeListView"/> element.
    /// </summary>
    /// <creationDate>09.08.2007</creationDate>
    public abstract class TreeListElement
    {
        private bool isSelected;
        protected Rectangle bounds;
        protected Rectangle expansionBounds;
        protected int selectionIndex;
        protected int positionY;

        /// <summary>
        /// The <see cref="TreeListView"/> in which the element is being used.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public abstract TreeListView TreeListView
        {
            get;
            set;
        }

        /// <summary>
        /// Initializes a new instance of the <see cref="TreeListElement"/> class.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        public TreeListElement()
        {
            this.isSelected = false;
        }

        /// <summary>
        /// Gets or sets the Bounds.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual Rectangle Bounds
        {
            get { return bounds; }
            set { bounds = value; }
        }

        /// <summary>
        /// Gets or sets the ExpansionBounds.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual Rectangle ExpansionBounds
        {
            get { return expansionBounds; }
            set { expansionBounds = value; }
        }

        /// <summary>
        /// Gets or sets the SelectionIndex.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int SelectionIndex
        {
            get { return selectionIndex; }
            internal set { selectionIndex = value; }

        }

        /// <summary>
        /// Gets or sets the PositionY.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        internal virtual int PositionY
        {
            get { return positionY; }
            set { positionY = value; }
        }

        /// <summary>
        /// Sets the selection state.
        /// </summary>
        /// <param name="selected">
        /// A <see cref="Boolean"/> indicating, if the element should be set to selected or not.
        /// </param>
        /// <creationDate>09.08.2007</creationDate>
        internal void SetSelection(bool selected)
        {
            this.isSelected = selected;
            if(TreeListView != null)
            {
                if (this is TreeListRow)
                {
                    SetHeaderSelection(this as IHeaderElement, selected);
                }
                else if (this is TreeListCell)
                {
                    SetHeaderSelection((this as TreeListCell).ParentColumn, selected);
                    SetHeaderSelection((this as TreeListCell).ParentRow, selected);
                }
            }
        }

        /// <summary>
        /// Gets a value indicating whether this instance of the element is being hovered.
        /// </summary>
        /// <creationDate>16.08.2007</creationDate>
        internal bool IsHovered
        {
            get
            {
                if (TreeListView == null)
                {
                    return false;
                }
                else if (TreeListView.SelectionType != SelectionType.Row)
                {
                    return false;
                }
                else
                {
                    return TreeListView.HotTracking && this == TreeListView.HoveredRow;
                }
            }
        }

        /// <summary>
        /// Gets or sets a value indicating whether this <see cref="TreeListElement"/> element is selected.
        /// </summary>
        /// <creationDate>09.08.2007</creationDate>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public bool IsSelected
        {
            get
            {
                return isSelected;
            }
            set
            {
                if (isSelected != value)
                {
                    SetSelection(value);
                    if (TreeListView != null)
                    {
                        try
                        {
                            if (value)
                            {
                                TreeListView.SelectedElements.Add(this);
                            }
                            else
                            {
                                TreeListView.SelectedElements.Remove(this);
                            }

                        }
                        catch (Exception)
                        {
                            
                            
                        }
                        
                    }
                }
            }
        }

        /// <summary>
        /// Sets the current header state.
        /// </summary>
        /// <param name="headerElement">
        /// A <see cref="IHeaderElement"/> object.
        /// </param>
        /// <param name="value">
        /// <see cref="Boolean"/> indicating whether the element is selected.
        /// </param>
        /// <creationDate>10.08.2007</creationDate>
        private void SetHeaderSelection(IHeaderElement headerElement, bool value)
        {
            if (headerElement != null)
            {
                headerElement.IsHeaderSelected = value;
            }
        }

    }
}
