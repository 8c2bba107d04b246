# Costruzione, test e avvio di EasyZPID (vedi README.md).
PRELOAD = $(CURDIR)/stubs/ptyfix.so
SIMULATORE = stubs/ZPidSimulatore/bin/Debug/net48/ZPidSimulatore.exe
PORTA ?= /dev/ttyUSB0

all: stubs
	dotnet build src/EasyZPID.vbproj

stubs: $(PRELOAD)
	dotnet build stubs/ZPidSimulatore/ZPidSimulatore.vbproj

$(PRELOAD): stubs/ptyfix.c
	gcc -shared -fPIC -o $@ $< -ldl

test: stubs
	dotnet build tests/EasyZPID.Tests/EasyZPID.Tests.vbproj
	home=$$(mktemp -d); HOME=$$home DOTNET_CLI_HOME=$$home DOTNET_NOLOGO=1 LD_PRELOAD=$(PRELOAD) \
	timeout 1800 xvfb-run -a dotnet test --no-build tests/EasyZPID.Tests/EasyZPID.Tests.vbproj --logger "console;verbosity=normal"

run: all
	mono $(SIMULATORE) --port $(PORTA) & sim=$$!; sleep 2; \
	LD_PRELOAD=$(PRELOAD) MONO_IOMAP=all mono src/bin/Debug/net48/EasyZPID.exe; kill $$sim

.PHONY: all stubs test run
