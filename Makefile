# `make` builds the program and the stand-ins in stubs/; `make test` also builds and runs the tests;
# `make run` starts the program with the stand-ins (under xvfb-run where no display is set).
export LD_LIBRARY_PATH := $(CURDIR)/stubs/bin
export PATH := $(CURDIR)/stubs/bin:$(PATH)
EXE = src/bin/Debug/net48/WindowsApplication4.exe
RUNNER = $(HOME)/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
X = $(if $(DISPLAY),,xvfb-run -a)

all: stubs/bin/libuser32.so stubs/bin/libkernel32.so stubs/bin/GTA-vc
	dotnet build src

stubs/bin/libuser32.so: stubs/user32.c
	mkdir -p stubs/bin && gcc -shared -fPIC -O2 -o $@ $< -lX11

stubs/bin/libkernel32.so: stubs/kernel32.c
	mkdir -p stubs/bin && gcc -shared -fPIC -O2 -o $@ $<

stubs/bin/GTA-vc: stubs/GTA-vc.c
	mkdir -p stubs/bin && gcc -O2 -o $@ $<

test: all
	dotnet build tests
	$(X) mono $(RUNNER) tests/bin/Debug/net48/Tests.dll

run: all
	$(X) mono $(EXE)

.PHONY: all test run
