/*
 * Stand-in for CoCreateInstance of the Windows COM runtime (ole32.dll), which Mono calls for
 * "New" of a [ComImport] class. For the CLSID of obroRel's PopUpClass it creates the managed
 * stand-in of the popup component (obroRel.dll beside this library) through Mono's embedding
 * API and hands out the requested interface of it; any other class is not registered.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <libgen.h>
#include <stdio.h>
#include <string.h>
#include <mono/metadata/appdomain.h>
#include <mono/metadata/assembly.h>
#include <mono/metadata/class.h>
#include <mono/metadata/object.h>

#define REGDB_E_CLASSNOTREG ((int)0x80040154)

/* 52B055A7-4E2D-4FDC-AAD3-990190C0F88F, in its in-memory layout */
static const unsigned char CLSID_PopUpClass[16] = {
    0xA7, 0x55, 0xB0, 0x52, 0x2D, 0x4E, 0xDC, 0x4F,
    0xAA, 0xD3, 0x99, 0x01, 0x90, 0xC0, 0xF8, 0x8F };

typedef struct IUnknownVtbl {
    int (*QueryInterface)(void *self, const void *iid, void **ppv);
    unsigned (*AddRef)(void *self);
    unsigned (*Release)(void *self);
} IUnknownVtbl;

int CoCreateInstance(const void *clsid, void *outer, unsigned ctx, const void *iid, void **ppv)
{
    Dl_info self;
    char dir[4096], path[4200];
    MonoAssembly *assembly;
    MonoClass *klass;
    MonoObject *unknown;
    void *object;
    int hr;

    *ppv = NULL;
    if (memcmp(clsid, CLSID_PopUpClass, sizeof CLSID_PopUpClass) != 0)
        return REGDB_E_CLASSNOTREG;

    dladdr((void *)CoCreateInstance, &self);
    snprintf(dir, sizeof dir, "%s", self.dli_fname);
    snprintf(path, sizeof path, "%s/obroRel.dll", dirname(dir));
    assembly = mono_domain_assembly_open(mono_domain_get(), path);
    if (assembly == NULL)
        return REGDB_E_CLASSNOTREG;
    klass = mono_class_from_name(mono_assembly_get_image(assembly), "obroRel.StandIn", "PopUp");
    unknown = mono_runtime_invoke(mono_class_get_method_from_name(klass, "Create", 0), NULL, NULL, NULL);
    object = *(void **)mono_object_unbox(unknown);

    hr = (*(IUnknownVtbl **)object)->QueryInterface(object, iid, ppv);
    (*(IUnknownVtbl **)object)->Release(object);
    return hr;
}
