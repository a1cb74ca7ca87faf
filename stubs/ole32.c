/* Stand-in for ole32's CoCreateInstance, for Mono on a machine with no COM: it hands the request
   to XidStub.Server.Create in XidStub.dll, which lies beside this library, and which stands in
   for the readers' COM server. Build: gcc -shared -fPIC -o stubs/bin/libole32.so stubs/ole32.c */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <stdio.h>
#include <string.h>

typedef struct _Mono Mono;
extern Mono *mono_domain_get(void);
extern Mono *mono_domain_assembly_open(Mono *domain, const char *name);
extern Mono *mono_assembly_get_image(Mono *assembly);
extern Mono *mono_class_from_name(Mono *image, const char *name_space, const char *name);
extern Mono *mono_class_get_method_from_name(Mono *klass, const char *name, int param_count);
extern Mono *mono_runtime_invoke(Mono *method, void *obj, void **params, Mono **exc);
extern void *mono_object_unbox(Mono *obj);

#define REGDB_E_CLASSNOTREG 0x80040154

int CoCreateInstance(const void *clsid, void *outer, unsigned context, const void *iid, void **object)
{
    static Mono *create; /* XidStub.Server.Create(IntPtr clsid) : IntPtr */
    if (!create) {
        Dl_info self;
        char path[4096];
        dladdr((void *)CoCreateInstance, &self);
        snprintf(path, sizeof path, "%.*s/XidStub.dll",
                 (int)(strrchr(self.dli_fname, '/') - self.dli_fname), self.dli_fname);
        Mono *assembly = mono_domain_assembly_open(mono_domain_get(), path);
        if (!assembly)
            return REGDB_E_CLASSNOTREG;
        create = mono_class_get_method_from_name(
            mono_class_from_name(mono_assembly_get_image(assembly), "XidStub", "Server"), "Create", 1);
    }
    Mono *exception = NULL;
    void *args[] = { &clsid };
    Mono *result = mono_runtime_invoke(create, NULL, args, &exception);
    *object = exception ? NULL : *(void **)mono_object_unbox(result);
    return *object ? 0 : REGDB_E_CLASSNOTREG;
}
