/*
 * Combines several PDF files into one by appending every page of each input file, in list order,
 * to a new document. The result is saved in the export folder and its full path is returned.
 * Errors from opening or saving the files reach the caller.
 */
using System;
using System.Collections.Generic;
using PdfSharp.Pdf;
using PdfSharp.Pdf.IO;
namespace Calritro.RentalDocumentGenerate
{
    public class PdfProcessorRental
    {
        public string MergeGenaratedPDF(List<string> files, string ExportPath,string mergedfilename)
        {
            string mergedFilePath = "";
            try
            {
                PdfDocument outPutDocument = new PdfDocument();
                foreach (string file in files)
                {
                    // Opening in Import mode is what allows these pages to be added to a different
                    // document.
                    PdfDocument inputDocument = PdfReader.Open(file, PdfDocumentOpenMode.Import);
                    int count = inputDocument.PageCount;
                    for (int i = 0; i < count; i++)
                    {
                        PdfPage page = inputDocument.Pages[i];
                        outPutDocument.AddPage(page);
                    }
                }
                // Example: ExportPath "C:\out" and name "lease" give "C:\out\lease.pdf". The
                // extension is always appended, so the name should not already include it.
                mergedFilePath = ExportPath + "\\"+mergedfilename+".pdf";
                outPutDocument.Save(mergedFilePath);
                return mergedFilePath;
            }
            catch(Exception)
            {
                throw;
            }
        }
    }
}
