using MasterDetail.Models;
using System.ComponentModel.DataAnnotations.Schema;
using System.Linq;
using System.Web;


namespace MasterDetail.DataLayer
{
    /// <summary>
    /// Class to config EF code first for Order
    /// in addition to the mapping through attributes
    /// </summary>
    public class OrderConfiguration : System.Data.Entity.ModelConfiguration.EntityTypeConfiguration<Models.Order>
    {
        /// <summary>
        /// Fluent settings here take priority over conflicting attributes on Order.
        /// </summary>
        public OrderConfiguration()
        {
            //system generate ID for new Order 
            this.Property(o => o.OrderID)
                .HasDatabaseGeneratedOption(DatabaseGeneratedOption.Identity);

            //can be an input request from user
            this.Property(o => o.OrderDate)
                .IsRequired();

            //every Order must have a Customer
            this.Property(o => o.CustomerID)
                .IsRequired();

            // Cascade is off, so deleting a Customer never removes its Orders; the database
            // refuses the delete while Orders still point to it.
            this.HasRequired(o => o.Customer) //every Order has a customer
                .WithMany(c => c.Orders)   //each Customer can have many orders
                .HasForeignKey(o => o.CustomerID)
                .WillCascadeOnDelete(false);
        }

    }
}
